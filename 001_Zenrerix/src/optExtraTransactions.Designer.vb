<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optExtraTransactions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optExtraTransactions))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnConvertToRecMoney = New DevExpress.XtraEditors.SimpleButton()
        Me.btnConvertToCost = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDocuments = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintResid = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.grdTransactions = New DevExpress.XtraGrid.GridControl()
        Me.grdviewTransactions = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTransDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepositAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWithdrawAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxAccounts = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colCreateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModifyDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecMoney = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseDetail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInsertUserID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTransBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxIncomeID = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemImageComboBoxRecMoneyID = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemSearchLookUpEditCheques = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciDocuments = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciConvertToCost = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciConvertToRecMoney = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnAddTransaction = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintList = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grdTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxIncomeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxRecMoneyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciConvertToCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciConvertToRecMoney, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnConvertToRecMoney)
        Me.LayoutControl1.Controls.Add(Me.btnConvertToCost)
        Me.LayoutControl1.Controls.Add(Me.btnDocuments)
        Me.LayoutControl1.Controls.Add(Me.btnPrintResid)
        Me.LayoutControl1.Controls.Add(Me.btnDelete)
        Me.LayoutControl1.Controls.Add(Me.btnEdit)
        Me.LayoutControl1.Controls.Add(Me.grdTransactions)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 47)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(964, 482)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnConvertToRecMoney
        '
        Me.btnConvertToRecMoney.Appearance.Options.UseTextOptions = True
        Me.btnConvertToRecMoney.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.btnConvertToRecMoney.Image = CType(resources.GetObject("btnConvertToRecMoney.Image"), System.Drawing.Image)
        Me.btnConvertToRecMoney.Location = New System.Drawing.Point(176, 380)
        Me.btnConvertToRecMoney.Margin = New System.Windows.Forms.Padding(2)
        Me.btnConvertToRecMoney.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnConvertToRecMoney.Name = "btnConvertToRecMoney"
        Me.btnConvertToRecMoney.Size = New System.Drawing.Size(160, 38)
        Me.btnConvertToRecMoney.StyleController = Me.LayoutControl1
        Me.btnConvertToRecMoney.TabIndex = 95
        Me.btnConvertToRecMoney.Text = "تبدیل به دریافتی"
        Me.btnConvertToRecMoney.ToolTip = "                تبدیل هزینه اضافی به دریافتی و انتخاب حساب مرتبط با آن                "
        '
        'btnConvertToCost
        '
        Me.btnConvertToCost.Appearance.Options.UseTextOptions = True
        Me.btnConvertToCost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.btnConvertToCost.Image = CType(resources.GetObject("btnConvertToCost.Image"), System.Drawing.Image)
        Me.btnConvertToCost.Location = New System.Drawing.Point(12, 380)
        Me.btnConvertToCost.Margin = New System.Windows.Forms.Padding(2)
        Me.btnConvertToCost.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnConvertToCost.Name = "btnConvertToCost"
        Me.btnConvertToCost.Size = New System.Drawing.Size(160, 38)
        Me.btnConvertToCost.StyleController = Me.LayoutControl1
        Me.btnConvertToCost.TabIndex = 94
        Me.btnConvertToCost.Text = "تبدیل به هزینه"
        Me.btnConvertToCost.ToolTip = "                تبدیل دریافتی به هزینه و تعیین نوع آن                "
        '
        'btnDocuments
        '
        Me.btnDocuments.Appearance.Options.UseTextOptions = True
        Me.btnDocuments.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.btnDocuments.Image = CType(resources.GetObject("btnDocuments.Image"), System.Drawing.Image)
        Me.btnDocuments.Location = New System.Drawing.Point(688, 380)
        Me.btnDocuments.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDocuments.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDocuments.Name = "btnDocuments"
        Me.btnDocuments.Size = New System.Drawing.Size(88, 38)
        Me.btnDocuments.StyleController = Me.LayoutControl1
        Me.btnDocuments.TabIndex = 5
        Me.btnDocuments.Text = "اسناد"
        Me.btnDocuments.ToolTip = "                نمایش اسناد پیوست شده تراکنش                "
        '
        'btnPrintResid
        '
        Me.btnPrintResid.Appearance.Options.UseTextOptions = True
        Me.btnPrintResid.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.btnPrintResid.Image = CType(resources.GetObject("btnPrintResid.Image"), System.Drawing.Image)
        Me.btnPrintResid.Location = New System.Drawing.Point(780, 380)
        Me.btnPrintResid.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrintResid.MinimumSize = New System.Drawing.Size(0, 26)
        Me.btnPrintResid.Name = "btnPrintResid"
        Me.btnPrintResid.Size = New System.Drawing.Size(91, 38)
        Me.btnPrintResid.StyleController = Me.LayoutControl1
        Me.btnPrintResid.TabIndex = 68
        Me.btnPrintResid.Text = "چاپ رسید"
        Me.btnPrintResid.ToolTip = "                رسید دریافت و پرداخت راکنش هزینه                "
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Options.UseTextOptions = True
        Me.btnDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Location = New System.Drawing.Point(580, 380)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDelete.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(104, 38)
        Me.btnDelete.StyleController = Me.LayoutControl1
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "حذف تراکنش"
        Me.btnDelete.ToolTip = "                حذف تراکنش                "
        '
        'btnEdit
        '
        Me.btnEdit.Appearance.Options.UseTextOptions = True
        Me.btnEdit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.Location = New System.Drawing.Point(875, 380)
        Me.btnEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEdit.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(77, 38)
        Me.btnEdit.StyleController = Me.LayoutControl1
        Me.btnEdit.TabIndex = 70
        Me.btnEdit.Text = "ویرایش"
        Me.btnEdit.ToolTip = "                نمایش و ویرایش تراکنش                "
        '
        'grdTransactions
        '
        Me.grdTransactions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdTransactions.EmbeddedNavigator.Buttons.Append.Hint = "درج سطر جدید"
        Me.grdTransactions.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdTransactions.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو کلیه تغییرات"
        Me.grdTransactions.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdTransactions.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش سطر"
        Me.grdTransactions.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdTransactions.EmbeddedNavigator.Buttons.EndEdit.Hint = "اتمام تغییرات"
        Me.grdTransactions.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdTransactions.EmbeddedNavigator.Buttons.First.Hint = "اولین سطر"
        Me.grdTransactions.EmbeddedNavigator.Buttons.Last.Hint = "آخرین سطر"
        Me.grdTransactions.EmbeddedNavigator.Buttons.Next.Hint = "سطر بعد"
        Me.grdTransactions.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعد"
        Me.grdTransactions.EmbeddedNavigator.Buttons.Prev.Hint = "سطر قبل"
        Me.grdTransactions.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبل"
        Me.grdTransactions.EmbeddedNavigator.Buttons.Remove.Hint = "حذف سطر"
        Me.grdTransactions.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdTransactions.EmbeddedNavigator.TextStringFormat = "{0} از {1}"
        Me.grdTransactions.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdTransactions.Location = New System.Drawing.Point(12, 12)
        Me.grdTransactions.MainView = Me.grdviewTransactions
        Me.grdTransactions.Name = "grdTransactions"
        Me.grdTransactions.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxIncomeID, Me.RepositoryItemImageComboBoxRecMoneyID, Me.RepositoryItemComboBox1, Me.RepositoryItemTextEdit1, Me.RepositoryItemImageComboBoxAccounts, Me.RepositoryItemSearchLookUpEditCheques})
        Me.grdTransactions.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdTransactions.Size = New System.Drawing.Size(940, 364)
        Me.grdTransactions.TabIndex = 33
        Me.grdTransactions.UseEmbeddedNavigator = True
        Me.grdTransactions.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewTransactions})
        '
        'grdviewTransactions
        '
        Me.grdviewTransactions.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewTransactions.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewTransactions.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewTransactions.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewTransactions.Appearance.Row.Options.UseTextOptions = True
        Me.grdviewTransactions.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewTransactions.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewTransactions.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewTransactions.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewTransactions.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewTransactions.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewTransactions.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewTransactions.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewTransactions.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewTransactions.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewTransactions.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewTransactions.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewTransactions.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewTransactions.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewTransactions.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewTransactions.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewTransactions.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdviewTransactions.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colTransDate, Me.colDepositAmount, Me.colWithdrawAmount, Me.colAccountID, Me.colCreateDate, Me.colModifyDate, Me.colDescription, Me.colRecMoney, Me.colExpenseDetail, Me.colInsertUserID, Me.colTransBy})
        Me.grdviewTransactions.GridControl = Me.grdTransactions
        Me.grdviewTransactions.GroupPanelText = "با کلیک بر روی هر کدام از تیتر ستونها و کش دادن آن به این قسمت، گزارش را بر آن اس" & _
    "اس گروه بندی کنید."
        Me.grdviewTransactions.Name = "grdviewTransactions"
        Me.grdviewTransactions.OptionsFind.AlwaysVisible = True
        Me.grdviewTransactions.OptionsFind.FindNullPrompt = "جستجو در همه متنها..."
        Me.grdviewTransactions.OptionsFind.ShowCloseButton = False
        Me.grdviewTransactions.OptionsPrint.PrintFilterInfo = True
        Me.grdviewTransactions.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewTransactions.OptionsSelection.MultiSelect = True
        Me.grdviewTransactions.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewTransactions.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewTransactions.OptionsView.RowAutoHeight = True
        Me.grdviewTransactions.OptionsView.ShowFooter = True
        Me.grdviewTransactions.OptionsView.ShowGroupPanel = False
        Me.grdviewTransactions.OptionsView.ShowIndicator = False
        Me.grdviewTransactions.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTransDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colID, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colTransDate
        '
        Me.colTransDate.AppearanceCell.Options.UseTextOptions = True
        Me.colTransDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTransDate.Caption = "تاریخ تراکنش"
        Me.colTransDate.FieldName = "TransactionDate"
        Me.colTransDate.MaxWidth = 80
        Me.colTransDate.MinWidth = 80
        Me.colTransDate.Name = "colTransDate"
        Me.colTransDate.OptionsColumn.AllowEdit = False
        Me.colTransDate.OptionsColumn.AllowFocus = False
        Me.colTransDate.OptionsColumn.FixedWidth = True
        Me.colTransDate.OptionsColumn.ReadOnly = True
        Me.colTransDate.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "TransactionDate", "{0} تراکنش")})
        Me.colTransDate.Visible = True
        Me.colTransDate.VisibleIndex = 0
        Me.colTransDate.Width = 80
        '
        'colDepositAmount
        '
        Me.colDepositAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colDepositAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colDepositAmount.Caption = "هزینه اضافی دریافتی"
        Me.colDepositAmount.DisplayFormat.FormatString = "n0"
        Me.colDepositAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDepositAmount.FieldName = "DepositAmount"
        Me.colDepositAmount.MaxWidth = 150
        Me.colDepositAmount.MinWidth = 80
        Me.colDepositAmount.Name = "colDepositAmount"
        Me.colDepositAmount.OptionsColumn.AllowEdit = False
        Me.colDepositAmount.OptionsColumn.AllowFocus = False
        Me.colDepositAmount.OptionsColumn.ReadOnly = True
        Me.colDepositAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DepositAmount", "{0:n0}")})
        Me.colDepositAmount.Visible = True
        Me.colDepositAmount.VisibleIndex = 1
        Me.colDepositAmount.Width = 118
        '
        'colWithdrawAmount
        '
        Me.colWithdrawAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colWithdrawAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colWithdrawAmount.Caption = "هزینه اضافی پرداختی"
        Me.colWithdrawAmount.DisplayFormat.FormatString = "n0"
        Me.colWithdrawAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWithdrawAmount.FieldName = "WithdrawAmount"
        Me.colWithdrawAmount.MaxWidth = 150
        Me.colWithdrawAmount.MinWidth = 80
        Me.colWithdrawAmount.Name = "colWithdrawAmount"
        Me.colWithdrawAmount.OptionsColumn.AllowEdit = False
        Me.colWithdrawAmount.OptionsColumn.AllowFocus = False
        Me.colWithdrawAmount.OptionsColumn.FixedWidth = True
        Me.colWithdrawAmount.OptionsColumn.ReadOnly = True
        Me.colWithdrawAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "WithdrawAmount", "{0:n0}")})
        Me.colWithdrawAmount.Visible = True
        Me.colWithdrawAmount.VisibleIndex = 2
        Me.colWithdrawAmount.Width = 150
        '
        'colAccountID
        '
        Me.colAccountID.Caption = "حساب"
        Me.colAccountID.ColumnEdit = Me.RepositoryItemImageComboBoxAccounts
        Me.colAccountID.FieldName = "AccountID"
        Me.colAccountID.Name = "colAccountID"
        Me.colAccountID.OptionsColumn.AllowEdit = False
        Me.colAccountID.OptionsColumn.AllowFocus = False
        Me.colAccountID.OptionsColumn.ReadOnly = True
        Me.colAccountID.Visible = True
        Me.colAccountID.VisibleIndex = 3
        Me.colAccountID.Width = 98
        '
        'RepositoryItemImageComboBoxAccounts
        '
        Me.RepositoryItemImageComboBoxAccounts.AutoHeight = False
        Me.RepositoryItemImageComboBoxAccounts.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxAccounts.Name = "RepositoryItemImageComboBoxAccounts"
        '
        'colCreateDate
        '
        Me.colCreateDate.Caption = "ایجاد شده در تاریخ"
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.Name = "colCreateDate"
        Me.colCreateDate.OptionsColumn.AllowEdit = False
        Me.colCreateDate.OptionsColumn.AllowFocus = False
        Me.colCreateDate.OptionsColumn.ReadOnly = True
        Me.colCreateDate.Width = 165
        '
        'colModifyDate
        '
        Me.colModifyDate.Caption = "آخرین ویرایش در تاریخ"
        Me.colModifyDate.FieldName = "ModifyDate"
        Me.colModifyDate.Name = "colModifyDate"
        Me.colModifyDate.OptionsColumn.AllowEdit = False
        Me.colModifyDate.OptionsColumn.AllowFocus = False
        Me.colModifyDate.OptionsColumn.ReadOnly = True
        Me.colModifyDate.Width = 120
        '
        'colDescription
        '
        Me.colDescription.AppearanceCell.Options.UseTextOptions = True
        Me.colDescription.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colDescription.Caption = "شرح"
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.OptionsColumn.AllowFocus = False
        Me.colDescription.OptionsColumn.ReadOnly = True
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 5
        Me.colDescription.Width = 218
        '
        'colRecMoney
        '
        Me.colRecMoney.Caption = "دریافتی مرتبط"
        Me.colRecMoney.FieldName = "RecMoneyID"
        Me.colRecMoney.Name = "colRecMoney"
        Me.colRecMoney.OptionsColumn.AllowEdit = False
        Me.colRecMoney.OptionsColumn.AllowFocus = False
        Me.colRecMoney.OptionsColumn.ReadOnly = True
        '
        'colExpenseDetail
        '
        Me.colExpenseDetail.Caption = "هزینه مرتبط"
        Me.colExpenseDetail.FieldName = "ExpenseDetailID"
        Me.colExpenseDetail.Name = "colExpenseDetail"
        Me.colExpenseDetail.OptionsColumn.AllowEdit = False
        Me.colExpenseDetail.OptionsColumn.AllowFocus = False
        Me.colExpenseDetail.OptionsColumn.ReadOnly = True
        '
        'colInsertUserID
        '
        Me.colInsertUserID.Caption = "ایجاد شده توسط"
        Me.colInsertUserID.FieldName = "InsertUserID"
        Me.colInsertUserID.Name = "colInsertUserID"
        '
        'colTransBy
        '
        Me.colTransBy.AppearanceCell.Options.UseTextOptions = True
        Me.colTransBy.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colTransBy.Caption = "ایجاد شده به وسیله"
        Me.colTransBy.FieldName = "TransactionBy"
        Me.colTransBy.Name = "colTransBy"
        Me.colTransBy.OptionsColumn.AllowEdit = False
        Me.colTransBy.OptionsColumn.AllowFocus = False
        Me.colTransBy.OptionsColumn.ReadOnly = True
        Me.colTransBy.Visible = True
        Me.colTransBy.VisibleIndex = 4
        Me.colTransBy.Width = 263
        '
        'RepositoryItemImageComboBoxIncomeID
        '
        Me.RepositoryItemImageComboBoxIncomeID.AppearanceDropDown.Options.UseTextOptions = True
        Me.RepositoryItemImageComboBoxIncomeID.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemImageComboBoxIncomeID.AutoHeight = False
        Me.RepositoryItemImageComboBoxIncomeID.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxIncomeID.Name = "RepositoryItemImageComboBoxIncomeID"
        '
        'RepositoryItemImageComboBoxRecMoneyID
        '
        Me.RepositoryItemImageComboBoxRecMoneyID.AppearanceDropDown.Options.UseTextOptions = True
        Me.RepositoryItemImageComboBoxRecMoneyID.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemImageComboBoxRecMoneyID.AutoHeight = False
        Me.RepositoryItemImageComboBoxRecMoneyID.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxRecMoneyID.Name = "RepositoryItemImageComboBoxRecMoneyID"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemComboBox1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemComboBox1.AppearanceDropDown.Options.UseTextOptions = True
        Me.RepositoryItemComboBox1.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemComboBox1.AppearanceFocused.Options.UseTextOptions = True
        Me.RepositoryItemComboBox1.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"1", "4", "2", "6", "7", "11", "12", "15", "19", "20", "23", "29", "31", "35", "38", "39", "41", "42", "46", "48", "49", "50", "51", "52", "53", "56", "57", "59", "62", "78", "79"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "d"
        Me.RepositoryItemTextEdit1.Mask.IgnoreMaskBlank = False
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemSearchLookUpEditCheques
        '
        Me.RepositoryItemSearchLookUpEditCheques.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditCheques.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditCheques.DisplayMember = "Name"
        Me.RepositoryItemSearchLookUpEditCheques.Name = "RepositoryItemSearchLookUpEditCheques"
        Me.RepositoryItemSearchLookUpEditCheques.NullText = ""
        Me.RepositoryItemSearchLookUpEditCheques.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEditCheques.View = Me.RepositoryItemSearchLookUpEdit2View
        '
        'RepositoryItemSearchLookUpEdit2View
        '
        Me.RepositoryItemSearchLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit2View.Name = "RepositoryItemSearchLookUpEdit2View"
        Me.RepositoryItemSearchLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit2View.OptionsView.ShowGroupPanel = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 432)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(160, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "بستن فرم"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem5, Me.LayoutControlItem4, Me.EmptySpaceItem1, Me.lciDocuments, Me.lciConvertToCost, Me.lciConvertToRecMoney, Me.EmptySpaceItem3, Me.EmptySpaceItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(964, 482)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 410)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(0, 10)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(10, 10)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(944, 10)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnClose
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 420)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(164, 42)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(164, 42)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(164, 42)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.grdTransactions
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(944, 368)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnEdit
        Me.LayoutControlItem3.Location = New System.Drawing.Point(863, 368)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(81, 42)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnPrintResid
        Me.LayoutControlItem5.Location = New System.Drawing.Point(768, 368)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(95, 42)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnDelete
        Me.LayoutControlItem4.Location = New System.Drawing.Point(568, 368)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(108, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(328, 368)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(240, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciDocuments
        '
        Me.lciDocuments.Control = Me.btnDocuments
        Me.lciDocuments.Location = New System.Drawing.Point(676, 368)
        Me.lciDocuments.Name = "lciDocuments"
        Me.lciDocuments.Size = New System.Drawing.Size(92, 42)
        Me.lciDocuments.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDocuments.TextVisible = False
        '
        'lciConvertToCost
        '
        Me.lciConvertToCost.Control = Me.btnConvertToCost
        Me.lciConvertToCost.Location = New System.Drawing.Point(0, 368)
        Me.lciConvertToCost.MaxSize = New System.Drawing.Size(164, 42)
        Me.lciConvertToCost.MinSize = New System.Drawing.Size(164, 42)
        Me.lciConvertToCost.Name = "lciConvertToCost"
        Me.lciConvertToCost.Size = New System.Drawing.Size(164, 42)
        Me.lciConvertToCost.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciConvertToCost.TextSize = New System.Drawing.Size(0, 0)
        Me.lciConvertToCost.TextVisible = False
        Me.lciConvertToCost.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciConvertToRecMoney
        '
        Me.lciConvertToRecMoney.Control = Me.btnConvertToRecMoney
        Me.lciConvertToRecMoney.Location = New System.Drawing.Point(164, 368)
        Me.lciConvertToRecMoney.MaxSize = New System.Drawing.Size(164, 42)
        Me.lciConvertToRecMoney.MinSize = New System.Drawing.Size(164, 42)
        Me.lciConvertToRecMoney.Name = "lciConvertToRecMoney"
        Me.lciConvertToRecMoney.Size = New System.Drawing.Size(164, 42)
        Me.lciConvertToRecMoney.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciConvertToRecMoney.TextSize = New System.Drawing.Size(0, 0)
        Me.lciConvertToRecMoney.TextVisible = False
        Me.lciConvertToRecMoney.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnAddTransaction, Me.btnPrintList})
        Me.BarManager1.MaxItemId = 2
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 1"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnAddTransaction, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnPrintList, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 1"
        '
        'btnAddTransaction
        '
        Me.btnAddTransaction.Caption = "افزودن تراکنش اضافی"
        Me.btnAddTransaction.Id = 0
        Me.btnAddTransaction.ImageOptions.Image = CType(resources.GetObject("btnAddTransaction.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAddTransaction.Name = "btnAddTransaction"
        '
        'btnPrintList
        '
        Me.btnPrintList.Caption = "چاپ لیست"
        Me.btnPrintList.Id = 1
        Me.btnPrintList.ImageOptions.Image = CType(resources.GetObject("btnPrintList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintList.Name = "btnPrintList"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(964, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 529)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(964, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 482)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(964, 47)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 482)
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(88, 216)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me.grdTransactions
        Me.FlyoutPanel1.Size = New System.Drawing.Size(823, 40)
        Me.FlyoutPanel1.TabIndex = 89
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(823, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "تراکنش اضافی دریافتی به عنوان هزینه پرداختی مشتری برای انجام کار است اما تراکنش اض" & _
    "افی پرداختی هزینه‌ای برای شماست."
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(164, 420)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(780, 42)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'optExtraTransactions
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(964, 529)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "optExtraTransactions"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "هزینه های اضافی"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grdTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxIncomeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxRecMoneyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciConvertToCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciConvertToRecMoney, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnAddTransaction As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents grdTransactions As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewTransactions As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTransDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDepositAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWithdrawAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxAccounts As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colModifyDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditCheques As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit2View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecMoney As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseDetail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxIncomeID As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemImageComboBoxRecMoneyID As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnPrintResid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colInsertUserID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDocuments As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciDocuments As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colTransBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnConvertToCost As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciConvertToCost As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnConvertToRecMoney As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciConvertToRecMoney As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
End Class
