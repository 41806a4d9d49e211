<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optIssuedChequesRelatedCosts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optIssuedChequesRelatedCosts))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.CalcEditChequeValue = New DevExpress.XtraEditors.CalcEdit()
        Me.PersianDatePickerChequeDate = New PersianDatePicker.PersianDatePicker()
        Me.txtChequeNo = New DevExpress.XtraEditors.TextEdit()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintChequeExpenses = New DevExpress.XtraEditors.SimpleButton()
        Me.grdExpenses = New DevExpress.XtraGrid.GridControl()
        Me.grdviewExpense = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTopGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpesneGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colExpenseId1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTopGroup1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpesneGroup1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYearMonth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFinishDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxAccounts = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colExpId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupUsage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditChequeValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChequeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewExpense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl1.Controls.Add(Me.CalcEditChequeValue)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerChequeDate)
        Me.LayoutControl1.Controls.Add(Me.txtChequeNo)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnPrintChequeExpenses)
        Me.LayoutControl1.Controls.Add(Me.grdExpenses)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(845, 406)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Location = New System.Drawing.Point(613, 12)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccounts.Properties.ReadOnly = True
        Me.cmbAccounts.Properties.Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(184, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl1
        Me.cmbAccounts.TabIndex = 32
        '
        'CalcEditChequeValue
        '
        Me.CalcEditChequeValue.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CalcEditChequeValue.Location = New System.Drawing.Point(12, 12)
        Me.CalcEditChequeValue.Name = "CalcEditChequeValue"
        Me.CalcEditChequeValue.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditChequeValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditChequeValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditChequeValue.Properties.Mask.EditMask = "n0"
        Me.CalcEditChequeValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditChequeValue.Properties.MaxLength = 10
        Me.CalcEditChequeValue.Properties.ReadOnly = True
        Me.CalcEditChequeValue.Size = New System.Drawing.Size(171, 20)
        Me.CalcEditChequeValue.StyleController = Me.LayoutControl1
        Me.CalcEditChequeValue.TabIndex = 2
        '
        'PersianDatePickerChequeDate
        '
        Me.PersianDatePickerChequeDate.EnterMoveNextControl = False
        Me.PersianDatePickerChequeDate.LoadEmpty = False
        Me.PersianDatePickerChequeDate.Location = New System.Drawing.Point(238, 12)
        Me.PersianDatePickerChequeDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerChequeDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerChequeDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerChequeDate.Name = "PersianDatePickerChequeDate"
        Me.PersianDatePickerChequeDate.ReadOnly = True
        Me.PersianDatePickerChequeDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerChequeDate.Serial = ""
        Me.PersianDatePickerChequeDate.Size = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerChequeDate.TabIndex = 1
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Location = New System.Drawing.Point(415, 12)
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Properties.ReadOnly = True
        Me.txtChequeNo.Size = New System.Drawing.Size(138, 20)
        Me.txtChequeNo.StyleController = Me.LayoutControl1
        Me.txtChequeNo.TabIndex = 93
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 356)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(81, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "بستن"
        '
        'btnPrintChequeExpenses
        '
        Me.btnPrintChequeExpenses.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintChequeExpenses.Image = CType(resources.GetObject("btnPrintChequeExpenses.Image"), System.Drawing.Image)
        Me.btnPrintChequeExpenses.Location = New System.Drawing.Point(662, 356)
        Me.btnPrintChequeExpenses.Name = "btnPrintChequeExpenses"
        Me.btnPrintChequeExpenses.Size = New System.Drawing.Size(171, 38)
        Me.btnPrintChequeExpenses.StyleController = Me.LayoutControl1
        Me.btnPrintChequeExpenses.TabIndex = 10
        Me.btnPrintChequeExpenses.Text = "چاپ"
        '
        'grdExpenses
        '
        Me.grdExpenses.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdExpenses.EmbeddedNavigator.TextStringFormat = "شماره {0} از {1}"
        Me.grdExpenses.Font = New System.Drawing.Font("B Nazanin", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdExpenses.Location = New System.Drawing.Point(12, 62)
        Me.grdExpenses.MainView = Me.grdviewExpense
        Me.grdExpenses.Name = "grdExpenses"
        Me.grdExpenses.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemImageComboBoxAccounts, Me.RepositoryItemSearchLookUpEdit1})
        Me.grdExpenses.Size = New System.Drawing.Size(821, 290)
        Me.grdExpenses.TabIndex = 1
        Me.grdExpenses.UseEmbeddedNavigator = True
        Me.grdExpenses.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewExpense})
        '
        'grdviewExpense
        '
        Me.grdviewExpense.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewExpense.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewExpense.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewExpense.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewExpense.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewExpense.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.Row.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewExpense.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewExpense.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewExpense.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTopGroup, Me.colExpesneGroup, Me.colExpenseTypeId, Me.colExpenseValue, Me.colYearMonth, Me.colExpComment, Me.colStartDate, Me.colFinishDate, Me.GridColumn2, Me.GridColumn3, Me.colExpId, Me.colGroupUsage})
        Me.grdviewExpense.GridControl = Me.grdExpenses
        Me.grdviewExpense.GroupPanelText = "ستون مورد نظر را جهت گروه بندی در اين جا رها کنيد"
        Me.grdviewExpense.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Pay_Value", Me.colExpenseValue, "")})
        Me.grdviewExpense.Name = "grdviewExpense"
        Me.grdviewExpense.OptionsFind.FindNullPrompt = "الگوی مورد نظر را وارد نمائيد"
        Me.grdviewExpense.OptionsFind.ShowCloseButton = False
        Me.grdviewExpense.OptionsPrint.PrintFilterInfo = True
        Me.grdviewExpense.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewExpense.OptionsView.ColumnAutoWidth = False
        Me.grdviewExpense.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewExpense.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewExpense.OptionsView.RowAutoHeight = True
        Me.grdviewExpense.OptionsView.ShowFooter = True
        Me.grdviewExpense.OptionsView.ShowGroupPanel = False
        Me.grdviewExpense.OptionsView.ShowIndicator = False
        Me.grdviewExpense.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colYearMonth, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colExpId, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colTopGroup
        '
        Me.colTopGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTopGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTopGroup.Caption = "گروه اصلي"
        Me.colTopGroup.FieldName = "top_category_id"
        Me.colTopGroup.MaxWidth = 100
        Me.colTopGroup.MinWidth = 80
        Me.colTopGroup.Name = "colTopGroup"
        Me.colTopGroup.OptionsColumn.AllowEdit = False
        Me.colTopGroup.OptionsColumn.AllowFocus = False
        Me.colTopGroup.OptionsColumn.ReadOnly = True
        Me.colTopGroup.Visible = True
        Me.colTopGroup.VisibleIndex = 2
        Me.colTopGroup.Width = 82
        '
        'colExpesneGroup
        '
        Me.colExpesneGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colExpesneGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpesneGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpesneGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpesneGroup.Caption = "گروه هزينه"
        Me.colExpesneGroup.FieldName = "group_name"
        Me.colExpesneGroup.MaxWidth = 100
        Me.colExpesneGroup.MinWidth = 50
        Me.colExpesneGroup.Name = "colExpesneGroup"
        Me.colExpesneGroup.OptionsColumn.AllowEdit = False
        Me.colExpesneGroup.OptionsColumn.AllowFocus = False
        Me.colExpesneGroup.OptionsColumn.ReadOnly = True
        Me.colExpesneGroup.Visible = True
        Me.colExpesneGroup.VisibleIndex = 3
        Me.colExpesneGroup.Width = 60
        '
        'colExpenseTypeId
        '
        Me.colExpenseTypeId.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseTypeId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpenseTypeId.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseTypeId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseTypeId.Caption = "نوع در آمد/هزينه"
        Me.colExpenseTypeId.ColumnEdit = Me.RepositoryItemSearchLookUpEdit1
        Me.colExpenseTypeId.FieldName = "CKPK_Id"
        Me.colExpenseTypeId.MinWidth = 70
        Me.colExpenseTypeId.Name = "colExpenseTypeId"
        Me.colExpenseTypeId.OptionsColumn.AllowEdit = False
        Me.colExpenseTypeId.OptionsColumn.AllowFocus = False
        Me.colExpenseTypeId.OptionsColumn.ReadOnly = True
        Me.colExpenseTypeId.Visible = True
        Me.colExpenseTypeId.VisibleIndex = 4
        Me.colExpenseTypeId.Width = 85
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1.DisplayMember = "title"
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.ShowClearButton = False
        Me.RepositoryItemSearchLookUpEdit1.ValueMember = "id"
        Me.RepositoryItemSearchLookUpEdit1.View = Me.GridView2
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colExpenseId1, Me.colExpenseName1, Me.colTopGroup1, Me.colExpesneGroup1})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colExpenseId1
        '
        Me.colExpenseId1.FieldName = "category_id"
        Me.colExpenseId1.Name = "colExpenseId1"
        '
        'colExpenseName1
        '
        Me.colExpenseName1.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseName1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colExpenseName1.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseName1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseName1.Caption = "نوع در آمد/هزينه"
        Me.colExpenseName1.FieldName = "name"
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
        Me.colTopGroup1.Caption = "گروه اصلي"
        Me.colTopGroup1.FieldName = "top_category_id"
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
        Me.colExpesneGroup1.Caption = "گروه هزينه"
        Me.colExpesneGroup1.FieldName = "group_id"
        Me.colExpesneGroup1.Name = "colExpesneGroup1"
        Me.colExpesneGroup1.Visible = True
        Me.colExpesneGroup1.VisibleIndex = 1
        '
        'colExpenseValue
        '
        Me.colExpenseValue.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpenseValue.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseValue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseValue.Caption = "مبلغ محاسبه شده"
        Me.colExpenseValue.DisplayFormat.FormatString = "n0"
        Me.colExpenseValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colExpenseValue.FieldName = "Pay_Value"
        Me.colExpenseValue.MaxWidth = 100
        Me.colExpenseValue.MinWidth = 70
        Me.colExpenseValue.Name = "colExpenseValue"
        Me.colExpenseValue.OptionsColumn.AllowEdit = False
        Me.colExpenseValue.OptionsColumn.AllowFocus = False
        Me.colExpenseValue.OptionsColumn.ReadOnly = True
        Me.colExpenseValue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Pay_Value", "مجموع = {0}")})
        Me.colExpenseValue.Visible = True
        Me.colExpenseValue.VisibleIndex = 1
        Me.colExpenseValue.Width = 85
        '
        'colYearMonth
        '
        Me.colYearMonth.AppearanceCell.Options.UseTextOptions = True
        Me.colYearMonth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colYearMonth.AppearanceHeader.Options.UseTextOptions = True
        Me.colYearMonth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colYearMonth.Caption = "ماه"
        Me.colYearMonth.FieldName = "YearMonth"
        Me.colYearMonth.MaxWidth = 80
        Me.colYearMonth.MinWidth = 91
        Me.colYearMonth.Name = "colYearMonth"
        Me.colYearMonth.OptionsColumn.AllowEdit = False
        Me.colYearMonth.OptionsColumn.AllowFocus = False
        Me.colYearMonth.OptionsColumn.ReadOnly = True
        Me.colYearMonth.Visible = True
        Me.colYearMonth.VisibleIndex = 5
        Me.colYearMonth.Width = 91
        '
        'colExpComment
        '
        Me.colExpComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpComment.Caption = "توضيحات"
        Me.colExpComment.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colExpComment.FieldName = "comment"
        Me.colExpComment.MaxWidth = 200
        Me.colExpComment.MinWidth = 50
        Me.colExpComment.Name = "colExpComment"
        Me.colExpComment.OptionsColumn.AllowEdit = False
        Me.colExpComment.OptionsColumn.AllowFocus = False
        Me.colExpComment.OptionsColumn.ReadOnly = True
        Me.colExpComment.Visible = True
        Me.colExpComment.VisibleIndex = 7
        Me.colExpComment.Width = 69
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colStartDate
        '
        Me.colStartDate.AppearanceCell.Options.UseTextOptions = True
        Me.colStartDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStartDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colStartDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStartDate.Caption = "از تاريخ"
        Me.colStartDate.FieldName = "start_date_shamsi"
        Me.colStartDate.MaxWidth = 80
        Me.colStartDate.MinWidth = 91
        Me.colStartDate.Name = "colStartDate"
        Me.colStartDate.OptionsColumn.AllowEdit = False
        Me.colStartDate.OptionsColumn.AllowFocus = False
        Me.colStartDate.OptionsColumn.ReadOnly = True
        Me.colStartDate.Width = 91
        '
        'colFinishDate
        '
        Me.colFinishDate.AppearanceCell.Options.UseTextOptions = True
        Me.colFinishDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFinishDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colFinishDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFinishDate.Caption = "تاريخ پايان"
        Me.colFinishDate.FieldName = "finish_date_shamsi"
        Me.colFinishDate.MaxWidth = 80
        Me.colFinishDate.MinWidth = 91
        Me.colFinishDate.Name = "colFinishDate"
        Me.colFinishDate.OptionsColumn.AllowEdit = False
        Me.colFinishDate.OptionsColumn.AllowFocus = False
        Me.colFinishDate.OptionsColumn.ReadOnly = True
        Me.colFinishDate.Width = 91
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "گروه"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemImageComboBoxGroups
        Me.GridColumn2.FieldName = "group_id"
        Me.GridColumn2.MinWidth = 50
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 6
        Me.GridColumn2.Width = 140
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "حساب"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemImageComboBoxAccounts
        Me.GridColumn3.FieldName = "Account_Id"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Width = 48
        '
        'RepositoryItemImageComboBoxAccounts
        '
        Me.RepositoryItemImageComboBoxAccounts.AutoHeight = False
        Me.RepositoryItemImageComboBoxAccounts.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxAccounts.Name = "RepositoryItemImageComboBoxAccounts"
        '
        'colExpId
        '
        Me.colExpId.AppearanceCell.Options.UseTextOptions = True
        Me.colExpId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpId.Caption = "شماره هزینه"
        Me.colExpId.FieldName = "id"
        Me.colExpId.MaxWidth = 100
        Me.colExpId.MinWidth = 80
        Me.colExpId.Name = "colExpId"
        Me.colExpId.OptionsColumn.AllowEdit = False
        Me.colExpId.OptionsColumn.AllowFocus = False
        Me.colExpId.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colExpId.OptionsColumn.ReadOnly = True
        Me.colExpId.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "id", "تعداد هزینه‌ها = {0}")})
        Me.colExpId.Visible = True
        Me.colExpId.VisibleIndex = 0
        Me.colExpId.Width = 80
        '
        'colGroupUsage
        '
        Me.colGroupUsage.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupUsage.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupUsage.Caption = "کاربری"
        Me.colGroupUsage.FieldName = "GroupUsage"
        Me.colGroupUsage.MinWidth = 70
        Me.colGroupUsage.Name = "colGroupUsage"
        Me.colGroupUsage.OptionsColumn.AllowEdit = False
        Me.colGroupUsage.OptionsColumn.AllowFocus = False
        Me.colGroupUsage.OptionsColumn.ReadOnly = True
        Me.colGroupUsage.Width = 73
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.EmptySpaceItem1, Me.LayoutControlItem4, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(845, 406)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdExpenses
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(825, 310)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(210, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnPrintChequeExpenses
        Me.LayoutControlItem2.Location = New System.Drawing.Point(650, 344)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(175, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnClose
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 344)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(85, 344)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(565, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.txtChequeNo
        Me.LayoutControlItem4.Location = New System.Drawing.Point(403, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(198, 34)
        Me.LayoutControlItem4.Text = "شماره چک"
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(51, 13)
        Me.LayoutControlItem4.TextToControlDistance = 5
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.PersianDatePickerChequeDate
        Me.LayoutControlItem7.Location = New System.Drawing.Point(226, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(177, 34)
        Me.LayoutControlItem7.Text = "تاریخ چک"
        Me.LayoutControlItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(42, 13)
        Me.LayoutControlItem7.TextToControlDistance = 5
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.CalcEditChequeValue
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(226, 34)
        Me.LayoutControlItem8.Text = "مبلغ چک"
        Me.LayoutControlItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(46, 13)
        Me.LayoutControlItem8.TextToControlDistance = 5
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.cmbAccounts
        Me.LayoutControlItem9.Location = New System.Drawing.Point(601, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(224, 34)
        Me.LayoutControlItem9.Text = "حساب"
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(31, 13)
        Me.LayoutControlItem9.TextToControlDistance = 5
        '
        'optIssuedChequesRelatedCosts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(845, 406)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MinimizeBox = False
        Me.Name = "optIssuedChequesRelatedCosts"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "خرج(های) مرتبط با این چک"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditChequeValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChequeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewExpense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents grdExpenses As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewExpense As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTopGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpesneGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseTypeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colExpenseId1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseName1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTopGroup1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpesneGroup1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colYearMonth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFinishDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxGroups As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxAccounts As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colExpId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupUsage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrintChequeExpenses As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents txtChequeNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerChequeDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditChequeValue As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbAccounts As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem

End Class
