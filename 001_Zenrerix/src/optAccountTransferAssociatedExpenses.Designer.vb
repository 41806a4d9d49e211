<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optAccountTransferAssociatedExpenses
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optAccountTransferAssociatedExpenses))
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtId = New DevExpress.XtraEditors.TextEdit()
        Me.cmbTargetAccount = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.txtDate = New DevExpress.XtraEditors.TextEdit()
        Me.txtAmount = New DevExpress.XtraEditors.TextEdit()
        Me.btnPrintAccountTransferAssociatedExpenses = New DevExpress.XtraEditors.SimpleButton()
        Me.grdExpenses = New DevExpress.XtraGrid.GridControl()
        Me.grdviewExpense = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTopGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpesneGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYearMonth = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemImageComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemSearchLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbSrcAccount = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciClose = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DataSet = New System.Data.DataSet()
        Me.DataTable2 = New System.Data.DataTable()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTargetAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewExpense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSrcAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.txtId)
        Me.LayoutControl1.Controls.Add(Me.cmbTargetAccount)
        Me.LayoutControl1.Controls.Add(Me.txtDate)
        Me.LayoutControl1.Controls.Add(Me.txtAmount)
        Me.LayoutControl1.Controls.Add(Me.btnPrintAccountTransferAssociatedExpenses)
        Me.LayoutControl1.Controls.Add(Me.grdExpenses)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.cmbSrcAccount)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(972, 430, 250, 350)
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1109, 561)
        Me.LayoutControl1.TabIndex = 2
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'txtId
        '
        Me.txtId.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtId.EditValue = ""
        Me.txtId.Location = New System.Drawing.Point(1035, 4)
        Me.txtId.Name = "txtId"
        Me.txtId.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtId.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.txtId.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtId.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.txtId.Properties.ReadOnly = True
        Me.txtId.Size = New System.Drawing.Size(57, 20)
        Me.txtId.StyleController = Me.LayoutControl1
        Me.txtId.TabIndex = 61
        Me.txtId.Visible = False
        '
        'cmbTargetAccount
        '
        Me.cmbTargetAccount.Location = New System.Drawing.Point(4, 4)
        Me.cmbTargetAccount.Name = "cmbTargetAccount"
        Me.cmbTargetAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cmbTargetAccount.Properties.ReadOnly = True
        Me.cmbTargetAccount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbTargetAccount.Size = New System.Drawing.Size(313, 20)
        Me.cmbTargetAccount.StyleController = Me.LayoutControl1
        Me.cmbTargetAccount.TabIndex = 3
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "این مقدار نمی بایستی خالی باشد"
        Me.DxValidationProvider1.SetValidationRule(Me.cmbTargetAccount, ConditionValidationRule1)
        '
        'txtDate
        '
        Me.txtDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDate.EditValue = ""
        Me.txtDate.Location = New System.Drawing.Point(665, 4)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtDate.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.txtDate.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtDate.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.txtDate.Properties.ReadOnly = True
        Me.txtDate.Size = New System.Drawing.Size(108, 20)
        Me.txtDate.StyleController = Me.LayoutControl1
        Me.txtDate.TabIndex = 61
        Me.txtDate.Visible = False
        '
        'txtAmount
        '
        Me.txtAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAmount.EditValue = ""
        Me.txtAmount.Location = New System.Drawing.Point(803, 4)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Properties.ReadOnly = True
        Me.txtAmount.Size = New System.Drawing.Size(203, 20)
        Me.txtAmount.StyleController = Me.LayoutControl1
        Me.txtAmount.TabIndex = 60
        Me.txtAmount.Visible = False
        '
        'btnPrintAccountTransferAssociatedExpenses
        '
        Me.btnPrintAccountTransferAssociatedExpenses.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintAccountTransferAssociatedExpenses.Image = CType(resources.GetObject("btnPrintAccountTransferAssociatedExpenses.Image"), System.Drawing.Image)
        Me.btnPrintAccountTransferAssociatedExpenses.Location = New System.Drawing.Point(885, 519)
        Me.btnPrintAccountTransferAssociatedExpenses.Name = "btnPrintAccountTransferAssociatedExpenses"
        Me.btnPrintAccountTransferAssociatedExpenses.Size = New System.Drawing.Size(220, 38)
        Me.btnPrintAccountTransferAssociatedExpenses.StyleController = Me.LayoutControl1
        Me.btnPrintAccountTransferAssociatedExpenses.TabIndex = 10
        Me.btnPrintAccountTransferAssociatedExpenses.Text = "چاپ جزئیات هزینه ها "
        '
        'grdExpenses
        '
        Me.grdExpenses.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdExpenses.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdExpenses.EmbeddedNavigator.TextStringFormat = "سطر {0} از {1}"
        Me.grdExpenses.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdExpenses.Location = New System.Drawing.Point(16, 58)
        Me.grdExpenses.MainView = Me.grdviewExpense
        Me.grdExpenses.Name = "grdExpenses"
        Me.grdExpenses.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2, Me.RepositoryItemImageComboBox1, Me.RepositoryItemImageComboBox2, Me.RepositoryItemSearchLookUpEdit3})
        Me.grdExpenses.Size = New System.Drawing.Size(1077, 445)
        Me.grdExpenses.TabIndex = 3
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
        Me.grdviewExpense.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.grdviewExpense.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTopGroup, Me.colExpesneGroup, Me.colExpenseTypeId, Me.colExpenseValue, Me.colYearMonth, Me.colExpComment, Me.GridColumn1})
        Me.grdviewExpense.GridControl = Me.grdExpenses
        Me.grdviewExpense.GroupPanelText = "عنوان ستون مورد نظر را بکشید و در اینجا رها کنید"
        Me.grdviewExpense.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ExpenseValue", Me.colExpenseValue, "مجموع : {0}")})
        Me.grdviewExpense.Name = "grdviewExpense"
        Me.grdviewExpense.OptionsFind.FindNullPrompt = "لطفا مقدار مورد نظـر را وارد نمایید"
        Me.grdviewExpense.OptionsFind.ShowCloseButton = False
        Me.grdviewExpense.OptionsPrint.PrintFilterInfo = True
        Me.grdviewExpense.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewExpense.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewExpense.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewExpense.OptionsView.RowAutoHeight = True
        Me.grdviewExpense.OptionsView.ShowFooter = True
        Me.grdviewExpense.OptionsView.ShowGroupPanel = False
        Me.grdviewExpense.OptionsView.ShowIndicator = False
        Me.grdviewExpense.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colYearMonth, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn1, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colTopGroup
        '
        Me.colTopGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colTopGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTopGroup.Caption = "نام گروه اصلی"
        Me.colTopGroup.FieldName = "CostGroup"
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
        Me.colExpesneGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colExpesneGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpesneGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpesneGroup.Caption = "گروه هزینه"
        Me.colExpesneGroup.FieldName = "CostGroupDescription"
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
        Me.colExpenseTypeId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colExpenseTypeId.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseTypeId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseTypeId.Caption = "نوع هزینه"
        Me.colExpenseTypeId.FieldName = "CostType"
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
        Me.colExpenseValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colExpenseValue.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseValue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseValue.Caption = "مبلغ هزینه/پرداخت"
        Me.colExpenseValue.DisplayFormat.FormatString = "N0"
        Me.colExpenseValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colExpenseValue.FieldName = "ExpenseValue"
        Me.colExpenseValue.MaxWidth = 100
        Me.colExpenseValue.MinWidth = 70
        Me.colExpenseValue.Name = "colExpenseValue"
        Me.colExpenseValue.OptionsColumn.AllowEdit = False
        Me.colExpenseValue.OptionsColumn.AllowFocus = False
        Me.colExpenseValue.OptionsColumn.ReadOnly = True
        Me.colExpenseValue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ExpenseValue", "مبلغ : {0:N0} تومان")})
        Me.colExpenseValue.Visible = True
        Me.colExpenseValue.VisibleIndex = 5
        Me.colExpenseValue.Width = 85
        '
        'colYearMonth
        '
        Me.colYearMonth.AppearanceCell.Options.UseTextOptions = True
        Me.colYearMonth.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colYearMonth.AppearanceHeader.Options.UseTextOptions = True
        Me.colYearMonth.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colYearMonth.Caption = "تاریخ"
        Me.colYearMonth.FieldName = "Date"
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
        Me.colExpComment.Caption = "توضیحات هزینه"
        Me.colExpComment.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.colExpComment.FieldName = "ExpenseComment"
        Me.colExpComment.MinWidth = 50
        Me.colExpComment.Name = "colExpComment"
        Me.colExpComment.OptionsColumn.AllowEdit = False
        Me.colExpComment.OptionsColumn.AllowFocus = False
        Me.colExpComment.OptionsColumn.ReadOnly = True
        Me.colExpComment.Visible = True
        Me.colExpComment.VisibleIndex = 6
        Me.colExpComment.Width = 69
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.GridColumn1.Caption = "شماره"
        Me.GridColumn1.FieldName = "AccountTransferId"
        Me.GridColumn1.MaxWidth = 100
        Me.GridColumn1.MinWidth = 80
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "AccountTransferId", "تعداد : {0:0}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 80
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'RepositoryItemImageComboBox2
        '
        Me.RepositoryItemImageComboBox2.AutoHeight = False
        Me.RepositoryItemImageComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox2.Name = "RepositoryItemImageComboBox2"
        '
        'RepositoryItemSearchLookUpEdit3
        '
        Me.RepositoryItemSearchLookUpEdit3.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit3.DisplayMember = "AreaName"
        Me.RepositoryItemSearchLookUpEdit3.Name = "RepositoryItemSearchLookUpEdit3"
        Me.RepositoryItemSearchLookUpEdit3.ShowClearButton = False
        Me.RepositoryItemSearchLookUpEdit3.ValueMember = "AreaId"
        Me.RepositoryItemSearchLookUpEdit3.View = Me.GridView1
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn9})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "AreaId"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "نام پروژه"
        Me.GridColumn3.FieldName = "AreaName"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "نام گروه اصلی"
        Me.GridColumn4.FieldName = "CostGroup"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "گروه هزینه"
        Me.GridColumn9.FieldName = "AreaGroupId"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(4, 519)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(140, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "بستن فرم"
        '
        'cmbSrcAccount
        '
        Me.cmbSrcAccount.Location = New System.Drawing.Point(385, 4)
        Me.cmbSrcAccount.Name = "cmbSrcAccount"
        Me.cmbSrcAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.cmbSrcAccount.Properties.ReadOnly = True
        Me.cmbSrcAccount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbSrcAccount.Size = New System.Drawing.Size(212, 20)
        Me.cmbSrcAccount.StyleController = Me.LayoutControl1
        Me.cmbSrcAccount.TabIndex = 2
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "این مقدار نمی بایستی خالی باشد"
        Me.DxValidationProvider1.SetValidationRule(Me.cmbSrcAccount, ConditionValidationRule2)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.LayoutControlGroup1.CustomizationFormText = "اصلی"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciClose, Me.EmptySpaceItem2, Me.LayoutControlGroup2, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem5, Me.LayoutControlItem4, Me.LayoutControlItem7, Me.LayoutControlItem8})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1109, 561)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lciClose
        '
        Me.lciClose.Control = Me.btnClose
        Me.lciClose.CustomizationFormText = "دکمه ی خـروج : "
        Me.lciClose.Location = New System.Drawing.Point(0, 515)
        Me.lciClose.MaxSize = New System.Drawing.Size(144, 42)
        Me.lciClose.MinSize = New System.Drawing.Size(144, 42)
        Me.lciClose.Name = "lciClose"
        Me.lciClose.Size = New System.Drawing.Size(144, 42)
        Me.lciClose.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciClose.TextSize = New System.Drawing.Size(0, 0)
        Me.lciClose.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(144, 515)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(737, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1105, 491)
        Me.LayoutControlGroup2.Text = "هزینه های منتسب به این انتقال"
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.grdExpenses
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(1081, 449)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnPrintAccountTransferAssociatedExpenses
        Me.LayoutControlItem1.Location = New System.Drawing.Point(881, 515)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(224, 42)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.txtAmount
        Me.LayoutControlItem2.Location = New System.Drawing.Point(799, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(232, 24)
        Me.LayoutControlItem2.Text = "مبلغ هزینه/پرداخت"
        Me.LayoutControlItem2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(20, 13)
        Me.LayoutControlItem2.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.txtDate
        Me.LayoutControlItem5.Location = New System.Drawing.Point(661, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(138, 24)
        Me.LayoutControlItem5.Text = "تاریخ انتقال : "
        Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(21, 13)
        Me.LayoutControlItem5.TextToControlDistance = 5
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.cmbSrcAccount
        Me.LayoutControlItem4.CustomizationFormText = "Source"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(381, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(280, 24)
        Me.LayoutControlItem4.Text = "حساب مبدا انتقال : "
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(61, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.cmbTargetAccount
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(381, 24)
        Me.LayoutControlItem7.Text = "حساب مقصد انتقال : "
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(61, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.txtId
        Me.LayoutControlItem8.Location = New System.Drawing.Point(1031, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(74, 24)
        Me.LayoutControlItem8.Text = "شناسه"
        Me.LayoutControlItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(8, 13)
        Me.LayoutControlItem8.TextToControlDistance = 5
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "NewDataSet"
        Me.DataSet.Tables.AddRange(New System.Data.DataTable() {Me.DataTable2})
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn1, Me.DataColumn2})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "Data"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "Group"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "Description"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "Date"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "Source"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "Amount"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "Comment"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "UserName"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "RowDate"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "RowFont"
        Me.DataColumn1.DataType = GetType(Object)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "AmountDescription"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "PDF Files|*.pdf"
        '
        'optAccountTransferAssociatedExpenses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1109, 561)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "optAccountTransferAssociatedExpenses"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "هزینه های منتسب به این انتقال"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTargetAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewExpense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSrcAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataSet As System.Data.DataSet
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Public WithEvents cmbSrcAccount As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciClose As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents grdExpenses As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewExpense As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTopGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpesneGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseTypeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colYearMonth As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemImageComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemSearchLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnPrintAccountTransferAssociatedExpenses As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Public WithEvents cmbTargetAccount As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents txtDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
End Class
