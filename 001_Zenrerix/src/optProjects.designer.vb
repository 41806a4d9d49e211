<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optProjects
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optProjects))
        Me.colProjectName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdProjects = New DevExpress.XtraGrid.GridControl()
        Me.grdViewProjects = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colProjectConfirmedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colProjectBudget = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colCostsAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAcceptChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.grpProjectExpenses = New DevExpress.XtraEditors.GroupControl()
        Me.grdExpenses = New DevExpress.XtraGrid.GridControl()
        Me.grdviewExpense = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTopGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpesneGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaidAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYearMonth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colExpId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemImageComboBoxAccounts = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colExpenseId1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTopGroup1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpesneGroup1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrintProjectExpenses = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDocuments = New DevExpress.XtraEditors.SimpleButton()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.grdProjects, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewProjects, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpProjectExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpProjectExpenses.SuspendLayout()
        CType(Me.grdExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewExpense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'colProjectName
        '
        Me.colProjectName.AppearanceCell.Options.UseTextOptions = True
        Me.colProjectName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colProjectName.Caption = "نام پروژه"
        Me.colProjectName.FieldName = "ProjectName"
        Me.colProjectName.Name = "colProjectName"
        Me.colProjectName.Visible = True
        Me.colProjectName.VisibleIndex = 0
        Me.colProjectName.Width = 81
        '
        'grdProjects
        '
        Me.grdProjects.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdProjects.EmbeddedNavigator.Buttons.Append.Hint = "افزودن"
        Me.grdProjects.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdProjects.EmbeddedNavigator.Buttons.CancelEdit.Hint = "انصراف از تغییرات"
        Me.grdProjects.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش اطلاعات"
        Me.grdProjects.EmbeddedNavigator.Buttons.EndEdit.Hint = "پذیرفتن تغییرات"
        Me.grdProjects.EmbeddedNavigator.Buttons.First.Hint = "اولین سطر داده"
        Me.grdProjects.EmbeddedNavigator.Buttons.Last.Hint = "آخرین سطر داده"
        Me.grdProjects.EmbeddedNavigator.Buttons.Next.Hint = "سطر بعدی"
        Me.grdProjects.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.grdProjects.EmbeddedNavigator.Buttons.Prev.Hint = "سطر قبلی"
        Me.grdProjects.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.grdProjects.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdProjects.EmbeddedNavigator.TextStringFormat = "{0} از {1}"
        Me.grdProjects.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdProjects.Location = New System.Drawing.Point(5, 5)
        Me.grdProjects.MainView = Me.grdViewProjects
        Me.grdProjects.Name = "grdProjects"
        Me.grdProjects.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemMemoEdit2})
        Me.grdProjects.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdProjects.Size = New System.Drawing.Size(872, 281)
        Me.grdProjects.TabIndex = 0
        Me.grdProjects.UseEmbeddedNavigator = True
        Me.grdProjects.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewProjects})
        '
        'grdViewProjects
        '
        Me.grdViewProjects.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdViewProjects.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewProjects.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grdViewProjects.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewProjects.Appearance.Row.Options.UseTextOptions = True
        Me.grdViewProjects.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewProjects.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdViewProjects.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdViewProjects.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdViewProjects.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewProjects.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdViewProjects.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewProjects.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdViewProjects.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewProjects.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdViewProjects.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdViewProjects.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdViewProjects.AppearancePrint.Row.Options.UseFont = True
        Me.grdViewProjects.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colProjectName, Me.colProjectConfirmedDate, Me.colProjectBudget, Me.colProjectStartDate, Me.colProjectEndDate, Me.colID, Me.colProjectDescription, Me.colCostsAmount, Me.colPaid})
        Me.grdViewProjects.GridControl = Me.grdProjects
        Me.grdViewProjects.GroupPanelText = "محدوده گروهبندی را بر اساس عنوان ستون مورد نظر جهت تفکیک اطلاعات در آن از طریق " & _
    "درگ کردن عنوان ستون به این ناحیه مشخص نمائید."
        Me.grdViewProjects.Name = "grdViewProjects"
        Me.grdViewProjects.OptionsFind.AlwaysVisible = True
        Me.grdViewProjects.OptionsFind.FindNullPrompt = "عنوان یا شماره فاکتور مورد نظر راجهت یافتن اطلاعات در اینجا وارد نمائید..."
        Me.grdViewProjects.OptionsFind.ShowCloseButton = False
        Me.grdViewProjects.OptionsPrint.PrintFilterInfo = True
        Me.grdViewProjects.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdViewProjects.OptionsSelection.MultiSelect = True
        Me.grdViewProjects.OptionsView.EnableAppearanceEvenRow = True
        Me.grdViewProjects.OptionsView.EnableAppearanceOddRow = True
        Me.grdViewProjects.OptionsView.RowAutoHeight = True
        Me.grdViewProjects.OptionsView.ShowFooter = True
        Me.grdViewProjects.OptionsView.ShowGroupPanel = False
        Me.grdViewProjects.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colProjectConfirmedDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colID, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colProjectConfirmedDate
        '
        Me.colProjectConfirmedDate.AppearanceCell.Options.UseTextOptions = True
        Me.colProjectConfirmedDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colProjectConfirmedDate.Caption = "تاریخ پیشنهاد"
        Me.colProjectConfirmedDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colProjectConfirmedDate.FieldName = "ConfirmedDate"
        Me.colProjectConfirmedDate.MaxWidth = 80
        Me.colProjectConfirmedDate.MinWidth = 91
        Me.colProjectConfirmedDate.Name = "colProjectConfirmedDate"
        Me.colProjectConfirmedDate.Visible = True
        Me.colProjectConfirmedDate.VisibleIndex = 1
        Me.colProjectConfirmedDate.Width = 91
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "((1[3-4]\d\d)|(1[7-9]\d\d)|(20[0-4]\d))/(0[1-9]|1[0-2])/(0[1-9]|[12]\d|3[01])"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colProjectBudget
        '
        Me.colProjectBudget.AppearanceCell.Options.UseTextOptions = True
        Me.colProjectBudget.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colProjectBudget.Caption = "بودجه اولیه"
        Me.colProjectBudget.DisplayFormat.FormatString = "n0"
        Me.colProjectBudget.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colProjectBudget.FieldName = "Budget"
        Me.colProjectBudget.MinWidth = 100
        Me.colProjectBudget.Name = "colProjectBudget"
        Me.colProjectBudget.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Budget", "(={0})")})
        Me.colProjectBudget.Visible = True
        Me.colProjectBudget.VisibleIndex = 2
        Me.colProjectBudget.Width = 111
        '
        'colProjectStartDate
        '
        Me.colProjectStartDate.AppearanceCell.Options.UseTextOptions = True
        Me.colProjectStartDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colProjectStartDate.Caption = "تاریخ شروع"
        Me.colProjectStartDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colProjectStartDate.FieldName = "StartDate"
        Me.colProjectStartDate.Name = "colProjectStartDate"
        Me.colProjectStartDate.Visible = True
        Me.colProjectStartDate.VisibleIndex = 3
        Me.colProjectStartDate.Width = 90
        '
        'colProjectEndDate
        '
        Me.colProjectEndDate.AppearanceCell.Options.UseTextOptions = True
        Me.colProjectEndDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colProjectEndDate.Caption = "تاریخ پایان"
        Me.colProjectEndDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colProjectEndDate.FieldName = "EndDate"
        Me.colProjectEndDate.Name = "colProjectEndDate"
        Me.colProjectEndDate.Visible = True
        Me.colProjectEndDate.VisibleIndex = 4
        Me.colProjectEndDate.Width = 84
        '
        'colID
        '
        Me.colID.FieldName = "Id"
        Me.colID.Name = "colID"
        '
        'colProjectDescription
        '
        Me.colProjectDescription.Caption = "توضیحات"
        Me.colProjectDescription.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.colProjectDescription.FieldName = "Description"
        Me.colProjectDescription.MaxWidth = 500
        Me.colProjectDescription.Name = "colProjectDescription"
        Me.colProjectDescription.Visible = True
        Me.colProjectDescription.VisibleIndex = 5
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'colCostsAmount
        '
        Me.colCostsAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colCostsAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCostsAmount.Caption = "مخارج"
        Me.colCostsAmount.DisplayFormat.FormatString = "n0"
        Me.colCostsAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCostsAmount.FieldName = "CostsAmount"
        Me.colCostsAmount.Name = "colCostsAmount"
        Me.colCostsAmount.OptionsColumn.AllowEdit = False
        Me.colCostsAmount.OptionsColumn.AllowFocus = False
        Me.colCostsAmount.OptionsColumn.ReadOnly = True
        Me.colCostsAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CostsAmount", "مجموع ={0}")})
        Me.colCostsAmount.Visible = True
        Me.colCostsAmount.VisibleIndex = 6
        '
        'colPaid
        '
        Me.colPaid.AppearanceCell.Options.UseTextOptions = True
        Me.colPaid.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPaid.Caption = "پرداخت شده"
        Me.colPaid.DisplayFormat.FormatString = "n0"
        Me.colPaid.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPaid.FieldName = "PaidAmount"
        Me.colPaid.Name = "colPaid"
        Me.colPaid.OptionsColumn.AllowEdit = False
        Me.colPaid.OptionsColumn.AllowFocus = False
        Me.colPaid.OptionsColumn.ReadOnly = True
        Me.colPaid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PaidAmount", "مجموع ={0}")})
        Me.colPaid.Visible = True
        Me.colPaid.VisibleIndex = 7
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(5, 521)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(114, 36)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "بستن"
        '
        'btnPrintList
        '
        Me.btnPrintList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintList.Image = CType(resources.GetObject("btnPrintList.Image"), System.Drawing.Image)
        Me.btnPrintList.Location = New System.Drawing.Point(5, 292)
        Me.btnPrintList.Name = "btnPrintList"
        Me.btnPrintList.Size = New System.Drawing.Size(114, 36)
        Me.btnPrintList.TabIndex = 3
        Me.btnPrintList.Text = "چاپ لیست"
        '
        'btnAcceptChanges
        '
        Me.btnAcceptChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAcceptChanges.Image = CType(resources.GetObject("btnAcceptChanges.Image"), System.Drawing.Image)
        Me.btnAcceptChanges.Location = New System.Drawing.Point(756, 292)
        Me.btnAcceptChanges.Name = "btnAcceptChanges"
        Me.btnAcceptChanges.Size = New System.Drawing.Size(121, 36)
        Me.btnAcceptChanges.TabIndex = 7
        Me.btnAcceptChanges.Text = "پذیرفتن"
        '
        'grpProjectExpenses
        '
        Me.grpProjectExpenses.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpProjectExpenses.Controls.Add(Me.grdExpenses)
        Me.grpProjectExpenses.Location = New System.Drawing.Point(5, 337)
        Me.grpProjectExpenses.Name = "grpProjectExpenses"
        Me.grpProjectExpenses.Size = New System.Drawing.Size(872, 170)
        Me.grpProjectExpenses.TabIndex = 8
        Me.grpProjectExpenses.Text = "مخارج پروژه"
        '
        'grdExpenses
        '
        Me.grdExpenses.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdExpenses.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdExpenses.EmbeddedNavigator.TextStringFormat = "{0} از {1}"
        Me.grdExpenses.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdExpenses.Location = New System.Drawing.Point(2, 20)
        Me.grdExpenses.MainView = Me.grdviewExpense
        Me.grdExpenses.Name = "grdExpenses"
        Me.grdExpenses.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemImageComboBoxAccounts, Me.RepositoryItemSearchLookUpEdit1})
        Me.grdExpenses.Size = New System.Drawing.Size(868, 148)
        Me.grdExpenses.TabIndex = 1
        Me.grdExpenses.UseEmbeddedNavigator = True
        Me.grdExpenses.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewExpense})
        '
        'grdviewExpense
        '
        Me.grdviewExpense.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewExpense.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewExpense.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewExpense.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewExpense.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewExpense.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewExpense.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewExpense.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewExpense.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewExpense.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewExpense.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTopGroup, Me.colExpesneGroup, Me.colExpenseTypeId, Me.colExpenseValue, Me.colPaidAmount, Me.colYearMonth, Me.colExpComment, Me.colExpId})
        Me.grdviewExpense.GridControl = Me.grdExpenses
        Me.grdviewExpense.GroupPanelText = "محدوده گروهبندی را بر اساس عنوان ستون مورد نظر جهت تفکیک اطلاعات در آن از طریق " & _
    "درگ کردن عنوان ستون به این ناحیه مشخص نمائید."
        Me.grdviewExpense.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CostsAmount", Me.colExpenseValue, "")})
        Me.grdviewExpense.Name = "grdviewExpense"
        Me.grdviewExpense.OptionsFind.FindNullPrompt = "عنوان یا شماره فاکتور مورد نظر راجهت یافتن اطلاعات در اینجا وارد نمائید..."
        Me.grdviewExpense.OptionsFind.ShowCloseButton = False
        Me.grdviewExpense.OptionsPrint.PrintFilterInfo = True
        Me.grdviewExpense.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewExpense.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewExpense.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewExpense.OptionsView.RowAutoHeight = True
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
        Me.colTopGroup.Caption = "گروه"
        Me.colTopGroup.FieldName = "TopGroup"
        Me.colTopGroup.MaxWidth = 100
        Me.colTopGroup.MinWidth = 80
        Me.colTopGroup.Name = "colTopGroup"
        Me.colTopGroup.OptionsColumn.AllowEdit = False
        Me.colTopGroup.OptionsColumn.AllowFocus = False
        Me.colTopGroup.OptionsColumn.ReadOnly = True
        Me.colTopGroup.Visible = True
        Me.colTopGroup.VisibleIndex = 1
        Me.colTopGroup.Width = 82
        '
        'colExpesneGroup
        '
        Me.colExpesneGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colExpesneGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpesneGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpesneGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpesneGroup.Caption = "نوع"
        Me.colExpesneGroup.FieldName = "ExpensesGroup"
        Me.colExpesneGroup.MaxWidth = 100
        Me.colExpesneGroup.MinWidth = 50
        Me.colExpesneGroup.Name = "colExpesneGroup"
        Me.colExpesneGroup.OptionsColumn.AllowEdit = False
        Me.colExpesneGroup.OptionsColumn.AllowFocus = False
        Me.colExpesneGroup.OptionsColumn.ReadOnly = True
        Me.colExpesneGroup.Visible = True
        Me.colExpesneGroup.VisibleIndex = 2
        Me.colExpesneGroup.Width = 60
        '
        'colExpenseTypeId
        '
        Me.colExpenseTypeId.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseTypeId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpenseTypeId.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseTypeId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseTypeId.Caption = "شماره حساب"
        Me.colExpenseTypeId.FieldName = "ExpenseTypeId"
        Me.colExpenseTypeId.MinWidth = 70
        Me.colExpenseTypeId.Name = "colExpenseTypeId"
        Me.colExpenseTypeId.OptionsColumn.AllowEdit = False
        Me.colExpenseTypeId.OptionsColumn.AllowFocus = False
        Me.colExpenseTypeId.OptionsColumn.ReadOnly = True
        Me.colExpenseTypeId.Visible = True
        Me.colExpenseTypeId.VisibleIndex = 3
        Me.colExpenseTypeId.Width = 85
        '
        'colExpenseValue
        '
        Me.colExpenseValue.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpenseValue.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseValue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseValue.Caption = "مبلغ"
        Me.colExpenseValue.DisplayFormat.FormatString = "n0"
        Me.colExpenseValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colExpenseValue.FieldName = "CostsAmount"
        Me.colExpenseValue.MaxWidth = 120
        Me.colExpenseValue.MinWidth = 70
        Me.colExpenseValue.Name = "colExpenseValue"
        Me.colExpenseValue.OptionsColumn.AllowEdit = False
        Me.colExpenseValue.OptionsColumn.AllowFocus = False
        Me.colExpenseValue.OptionsColumn.ReadOnly = True
        Me.colExpenseValue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CostsAmount", "مجموع ={0}")})
        Me.colExpenseValue.Visible = True
        Me.colExpenseValue.VisibleIndex = 5
        Me.colExpenseValue.Width = 85
        '
        'colPaidAmount
        '
        Me.colPaidAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colPaidAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPaidAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaidAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaidAmount.Caption = "قیمت کل پرداختی"
        Me.colPaidAmount.DisplayFormat.FormatString = "n0"
        Me.colPaidAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPaidAmount.FieldName = "PaidAmount"
        Me.colPaidAmount.MaxWidth = 120
        Me.colPaidAmount.MinWidth = 70
        Me.colPaidAmount.Name = "colPaidAmount"
        Me.colPaidAmount.OptionsColumn.AllowEdit = False
        Me.colPaidAmount.OptionsColumn.AllowFocus = False
        Me.colPaidAmount.OptionsColumn.ReadOnly = True
        Me.colPaidAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PaidAmount", "مجموع ={0}")})
        Me.colPaidAmount.Visible = True
        Me.colPaidAmount.VisibleIndex = 6
        '
        'colYearMonth
        '
        Me.colYearMonth.AppearanceCell.Options.UseTextOptions = True
        Me.colYearMonth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colYearMonth.AppearanceHeader.Options.UseTextOptions = True
        Me.colYearMonth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colYearMonth.Caption = "تاریخ پرداخت"
        Me.colYearMonth.FieldName = "EntryYearMonth"
        Me.colYearMonth.MaxWidth = 80
        Me.colYearMonth.MinWidth = 91
        Me.colYearMonth.Name = "colYearMonth"
        Me.colYearMonth.OptionsColumn.AllowEdit = False
        Me.colYearMonth.OptionsColumn.AllowFocus = False
        Me.colYearMonth.OptionsColumn.ReadOnly = True
        Me.colYearMonth.Visible = True
        Me.colYearMonth.VisibleIndex = 4
        Me.colYearMonth.Width = 91
        '
        'colExpComment
        '
        Me.colExpComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpComment.Caption = "توضیحات"
        Me.colExpComment.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colExpComment.FieldName = "Description"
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
        'colExpId
        '
        Me.colExpId.AppearanceCell.Options.UseTextOptions = True
        Me.colExpId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpId.Caption = "کد"
        Me.colExpId.FieldName = "Id"
        Me.colExpId.MaxWidth = 100
        Me.colExpId.MinWidth = 80
        Me.colExpId.Name = "colExpId"
        Me.colExpId.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colExpId.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Id", "(شماره = {0})")})
        Me.colExpId.Visible = True
        Me.colExpId.VisibleIndex = 0
        Me.colExpId.Width = 80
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
        Me.RepositoryItemSearchLookUpEdit1.ValueMember = "ExpenseId"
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
        Me.colExpenseId1.FieldName = "ExpenseId"
        Me.colExpenseId1.Name = "colExpenseId1"
        '
        'colExpenseName1
        '
        Me.colExpenseName1.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseName1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colExpenseName1.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseName1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseName1.Caption = "نوع هزینه"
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
        Me.colTopGroup1.Caption = "گروه"
        Me.colTopGroup1.FieldName = "TopGroup"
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
        Me.colExpesneGroup1.Caption = "نوع"
        Me.colExpesneGroup1.FieldName = "ExpensesGroup"
        Me.colExpesneGroup1.Name = "colExpesneGroup1"
        Me.colExpesneGroup1.Visible = True
        Me.colExpesneGroup1.VisibleIndex = 1
        '
        'btnPrintProjectExpenses
        '
        Me.btnPrintProjectExpenses.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintProjectExpenses.Image = CType(resources.GetObject("btnPrintProjectExpenses.Image"), System.Drawing.Image)
        Me.btnPrintProjectExpenses.Location = New System.Drawing.Point(668, 521)
        Me.btnPrintProjectExpenses.Name = "btnPrintProjectExpenses"
        Me.btnPrintProjectExpenses.Size = New System.Drawing.Size(209, 36)
        Me.btnPrintProjectExpenses.TabIndex = 9
        Me.btnPrintProjectExpenses.Text = "چاپ مخارج مشخص شده پروژه"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.Location = New System.Drawing.Point(629, 292)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(121, 36)
        Me.btnAdd.TabIndex = 10
        Me.btnAdd.Text = "پروژه جدید"
        '
        'btnDocuments
        '
        Me.btnDocuments.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDocuments.Image = CType(resources.GetObject("btnDocuments.Image"), System.Drawing.Image)
        Me.btnDocuments.Location = New System.Drawing.Point(501, 292)
        Me.btnDocuments.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDocuments.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDocuments.Name = "btnDocuments"
        Me.btnDocuments.Size = New System.Drawing.Size(123, 36)
        Me.btnDocuments.TabIndex = 93
        Me.btnDocuments.Text = "پیوست ها"
        Me.btnDocuments.ToolTip = "به روز رسانی نمایش اطلاعات در صفحه"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl2)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(243, 179)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 95
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(291, 40)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "ثبت در دیتابیس با موفقیت انجام شد..."
        '
        'optProjects
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(882, 568)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.btnDocuments)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnPrintProjectExpenses)
        Me.Controls.Add(Me.grpProjectExpenses)
        Me.Controls.Add(Me.btnAcceptChanges)
        Me.Controls.Add(Me.grdProjects)
        Me.Controls.Add(Me.btnPrintList)
        Me.Controls.Add(Me.btnClose)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(700, 396)
        Me.Name = "optProjects"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "اطلاعات پروژه"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdProjects, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewProjects, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpProjectExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpProjectExpenses.ResumeLayout(False)
        CType(Me.grdExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewExpense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdProjects As DevExpress.XtraGrid.GridControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdViewProjects As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colProjectConfirmedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectEndDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAcceptChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colProjectBudget As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents grpProjectExpenses As DevExpress.XtraEditors.GroupControl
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
    Friend WithEvents RepositoryItemImageComboBoxGroups As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemImageComboBoxAccounts As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colExpId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrintProjectExpenses As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colProjectDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents btnDocuments As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colCostsAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaidAmount As DevExpress.XtraGrid.Columns.GridColumn
End Class
