<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optPaymentsCorrection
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
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optPaymentsCorrection))
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.colPartialPaidAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.grdDues = New DevExpress.XtraGrid.GridControl()
        Me.grdviewDues = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDuesDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMoney = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatePay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDueKindAsText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemainigAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colPersonID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditDueFor = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShared = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdditionalTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesKindId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitIdnew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaidAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsSystematic = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoPenalty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaymentDeadline = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PersianDatePickerDate = New PersianDatePicker.PersianDatePicker()
        Me.MarqueeProgressBarControl1 = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.btnCorrect = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCheck = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.grdDuesWithOverPauments = New DevExpress.XtraGrid.GridControl()
        Me.grdviewDuesWithOverPauments = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grdDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditDueFor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDuesWithOverPauments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewDuesWithOverPauments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colPartialPaidAmount
        '
        Me.colPartialPaidAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colPartialPaidAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPartialPaidAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colPartialPaidAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPartialPaidAmount.Caption = "پرداخت جزئی"
        Me.colPartialPaidAmount.DisplayFormat.FormatString = "n0"
        Me.colPartialPaidAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPartialPaidAmount.FieldName = "PartialPaidAmount"
        Me.colPartialPaidAmount.MaxWidth = 200
        Me.colPartialPaidAmount.MinWidth = 80
        Me.colPartialPaidAmount.Name = "colPartialPaidAmount"
        Me.colPartialPaidAmount.OptionsColumn.AllowEdit = False
        Me.colPartialPaidAmount.OptionsColumn.AllowFocus = False
        Me.colPartialPaidAmount.OptionsColumn.ReadOnly = True
        Me.colPartialPaidAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PartialPaidAmount", "{0:n0}")})
        Me.colPartialPaidAmount.Visible = True
        Me.colPartialPaidAmount.VisibleIndex = 8
        Me.colPartialPaidAmount.Width = 80
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "پرداخت جزئی"
        Me.GridColumn8.DisplayFormat.FormatString = "n0"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "PartialPaidAmount"
        Me.GridColumn8.MaxWidth = 200
        Me.GridColumn8.MinWidth = 80
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowFocus = False
        Me.GridColumn8.OptionsColumn.ReadOnly = True
        Me.GridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PartialPaidAmount", "{0:n0}")})
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn8.Width = 80
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.grdDues)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDate)
        Me.LayoutControl1.Controls.Add(Me.MarqueeProgressBarControl1)
        Me.LayoutControl1.Controls.Add(Me.btnCorrect)
        Me.LayoutControl1.Controls.Add(Me.btnCheck)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.grdDuesWithOverPauments)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(418, 213, 450, 400)
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(780, 537)
        Me.LayoutControl1.TabIndex = 2
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'grdDues
        '
        Me.grdDues.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDues.EmbeddedNavigator.Buttons.Append.Hint = "ایجاد سند حسابداری جدید"
        Me.grdDues.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdDues.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو ویرایش"
        Me.grdDues.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdDues.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش سند حسابداری"
        Me.grdDues.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdDues.EmbeddedNavigator.Buttons.EndEdit.Hint = "تایید اطلاعات ویرایش شده"
        Me.grdDues.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdDues.EmbeddedNavigator.Buttons.First.Hint = "برو به اولین سند حسابداری"
        Me.grdDues.EmbeddedNavigator.Buttons.Last.Hint = "برو به آخرین سند حسابداری"
        Me.grdDues.EmbeddedNavigator.Buttons.Next.Hint = "برو به سند حسابداری بعدی"
        Me.grdDues.EmbeddedNavigator.Buttons.NextPage.Hint = "برو به یک صفحه قبلی"
        Me.grdDues.EmbeddedNavigator.Buttons.Prev.Hint = "برو به سند حسابداری قبلی"
        Me.grdDues.EmbeddedNavigator.Buttons.PrevPage.Hint = "برو به یک صفحه بعدی"
        Me.grdDues.EmbeddedNavigator.Buttons.Remove.Hint = "حذف سند حسابداری"
        Me.grdDues.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdDues.EmbeddedNavigator.TextStringFormat = "ردیف {0} از {1}"
        Me.grdDues.Location = New System.Drawing.Point(16, 131)
        Me.grdDues.MainView = Me.grdviewDues
        Me.grdDues.Name = "grdDues"
        Me.grdDues.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemMemoEdit1, Me.RepositoryItemSearchLookUpEditDueFor})
        Me.grdDues.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdDues.Size = New System.Drawing.Size(748, 272)
        Me.grdDues.TabIndex = 92
        Me.grdDues.UseEmbeddedNavigator = True
        Me.grdDues.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewDues})
        '
        'grdviewDues
        '
        Me.grdviewDues.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.grdviewDues.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewDues.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewDues.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.AppearancePrint.GroupRow.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewDues.AppearancePrint.GroupRow.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewDues.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewDues.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.AppearancePrint.Row.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewDues.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewDues.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDuesDate, Me.colMoney, Me.colPaid, Me.colUnitGroupName, Me.colUnitName, Me.colDatePay, Me.colDueKindAsText, Me.colPartialPaidAmount, Me.colRemainigAmount, Me.colGroupId, Me.colComment, Me.colPersonID, Me.colID, Me.colShared, Me.colAdditionalTitle, Me.colDuesKindId, Me.colUnitIdnew, Me.colDuesTypeId, Me.colPersonName, Me.colPaidAmount, Me.colIsSystematic, Me.colNoPenalty, Me.colCostID, Me.colPaymentDeadline})
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue1.Expression = "[ReadOnly] = True "
        GridFormatRule1.Column = Me.colPartialPaidAmount
        GridFormatRule1.Name = "FormatConditions1"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.grdviewDues.FormatRules.Add(GridFormatRule1)
        Me.grdviewDues.GridControl = Me.grdDues
        Me.grdviewDues.GroupPanelText = "تقسیم بندی براساس "
        Me.grdviewDues.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Money", Nothing, "(جمع {0:n0})"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PartialPaidAmount", Nothing, "(جمع {0:n0})"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RemainigAmount", Nothing, "(جمع {0:n0})")})
        Me.grdviewDues.Name = "grdviewDues"
        Me.grdviewDues.OptionsFind.FindNullPrompt = "عبارتی برای جستجو وارد نشده است"
        Me.grdviewDues.OptionsFind.ShowCloseButton = False
        Me.grdviewDues.OptionsPrint.ExpandAllGroups = False
        Me.grdviewDues.OptionsPrint.PrintFilterInfo = True
        Me.grdviewDues.OptionsView.ColumnAutoWidth = False
        Me.grdviewDues.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewDues.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewDues.OptionsView.RowAutoHeight = True
        Me.grdviewDues.OptionsView.ShowGroupedColumns = True
        Me.grdviewDues.OptionsView.ShowGroupPanel = False
        '
        'colDuesDate
        '
        Me.colDuesDate.AppearanceCell.Options.UseTextOptions = True
        Me.colDuesDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDuesDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colDuesDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDuesDate.Caption = "تاریخ"
        Me.colDuesDate.FieldName = "Date"
        Me.colDuesDate.MaxWidth = 84
        Me.colDuesDate.MinWidth = 84
        Me.colDuesDate.Name = "colDuesDate"
        Me.colDuesDate.OptionsColumn.AllowEdit = False
        Me.colDuesDate.OptionsColumn.AllowFocus = False
        Me.colDuesDate.OptionsColumn.ReadOnly = True
        Me.colDuesDate.Visible = True
        Me.colDuesDate.VisibleIndex = 1
        Me.colDuesDate.Width = 84
        '
        'colMoney
        '
        Me.colMoney.AppearanceCell.Options.UseTextOptions = True
        Me.colMoney.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colMoney.AppearanceHeader.Options.UseTextOptions = True
        Me.colMoney.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMoney.Caption = "مبلغ"
        Me.colMoney.DisplayFormat.FormatString = "n0"
        Me.colMoney.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMoney.FieldName = "Money"
        Me.colMoney.MaxWidth = 200
        Me.colMoney.MinWidth = 80
        Me.colMoney.Name = "colMoney"
        Me.colMoney.OptionsColumn.AllowEdit = False
        Me.colMoney.OptionsColumn.AllowFocus = False
        Me.colMoney.OptionsColumn.ReadOnly = True
        Me.colMoney.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Money", "{0:n0}")})
        Me.colMoney.Visible = True
        Me.colMoney.VisibleIndex = 7
        Me.colMoney.Width = 80
        '
        'colPaid
        '
        Me.colPaid.AppearanceCell.Options.UseTextOptions = True
        Me.colPaid.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPaid.AppearanceHeader.Font = New System.Drawing.Font("B Nazanin", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.colPaid.AppearanceHeader.Options.UseFont = True
        Me.colPaid.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaid.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaid.Caption = "تسویه شده"
        Me.colPaid.FieldName = "Paid"
        Me.colPaid.MaxWidth = 250
        Me.colPaid.MinWidth = 64
        Me.colPaid.Name = "colPaid"
        Me.colPaid.OptionsColumn.AllowEdit = False
        Me.colPaid.OptionsColumn.AllowFocus = False
        Me.colPaid.OptionsColumn.ReadOnly = True
        Me.colPaid.Visible = True
        Me.colPaid.VisibleIndex = 10
        Me.colPaid.Width = 64
        '
        'colUnitGroupName
        '
        Me.colUnitGroupName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitGroupName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitGroupName.Caption = "بلوک"
        Me.colUnitGroupName.FieldName = "UnitGroupName"
        Me.colUnitGroupName.Name = "colUnitGroupName"
        Me.colUnitGroupName.OptionsColumn.AllowEdit = False
        Me.colUnitGroupName.OptionsColumn.AllowFocus = False
        Me.colUnitGroupName.OptionsColumn.ReadOnly = True
        Me.colUnitGroupName.Visible = True
        Me.colUnitGroupName.VisibleIndex = 2
        '
        'colUnitName
        '
        Me.colUnitName.AppearanceCell.Options.UseTextOptions = True
        Me.colUnitName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnitName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitName.Caption = "واحد"
        Me.colUnitName.FieldName = "UnitName"
        Me.colUnitName.MaxWidth = 60
        Me.colUnitName.MinWidth = 60
        Me.colUnitName.Name = "colUnitName"
        Me.colUnitName.OptionsColumn.AllowEdit = False
        Me.colUnitName.OptionsColumn.AllowFocus = False
        Me.colUnitName.OptionsColumn.ReadOnly = True
        Me.colUnitName.Visible = True
        Me.colUnitName.VisibleIndex = 3
        Me.colUnitName.Width = 60
        '
        'colDatePay
        '
        Me.colDatePay.AppearanceCell.Options.UseTextOptions = True
        Me.colDatePay.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDatePay.AppearanceHeader.Options.UseTextOptions = True
        Me.colDatePay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDatePay.Caption = "تاریخ تسویه"
        Me.colDatePay.FieldName = "PaidDate"
        Me.colDatePay.MaxWidth = 84
        Me.colDatePay.MinWidth = 84
        Me.colDatePay.Name = "colDatePay"
        Me.colDatePay.OptionsColumn.AllowEdit = False
        Me.colDatePay.OptionsColumn.AllowFocus = False
        Me.colDatePay.OptionsColumn.ReadOnly = True
        Me.colDatePay.Visible = True
        Me.colDatePay.VisibleIndex = 11
        Me.colDatePay.Width = 84
        '
        'colDueKindAsText
        '
        Me.colDueKindAsText.AppearanceHeader.Options.UseTextOptions = True
        Me.colDueKindAsText.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDueKindAsText.Caption = "عنوان "
        Me.colDueKindAsText.FieldName = "DueKindAsText"
        Me.colDueKindAsText.MaxWidth = 300
        Me.colDueKindAsText.MinWidth = 80
        Me.colDueKindAsText.Name = "colDueKindAsText"
        Me.colDueKindAsText.OptionsColumn.AllowEdit = False
        Me.colDueKindAsText.OptionsColumn.AllowFocus = False
        Me.colDueKindAsText.OptionsColumn.ReadOnly = True
        Me.colDueKindAsText.Visible = True
        Me.colDueKindAsText.VisibleIndex = 5
        Me.colDueKindAsText.Width = 80
        '
        'colRemainigAmount
        '
        Me.colRemainigAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colRemainigAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRemainigAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colRemainigAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRemainigAmount.Caption = "مانده"
        Me.colRemainigAmount.DisplayFormat.FormatString = "n0"
        Me.colRemainigAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRemainigAmount.FieldName = "RemainigAmount"
        Me.colRemainigAmount.MaxWidth = 200
        Me.colRemainigAmount.MinWidth = 80
        Me.colRemainigAmount.Name = "colRemainigAmount"
        Me.colRemainigAmount.OptionsColumn.AllowEdit = False
        Me.colRemainigAmount.OptionsColumn.AllowFocus = False
        Me.colRemainigAmount.OptionsColumn.ReadOnly = True
        Me.colRemainigAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RemainigAmount", "{0:n0}")})
        Me.colRemainigAmount.Visible = True
        Me.colRemainigAmount.VisibleIndex = 9
        Me.colRemainigAmount.Width = 80
        '
        'colGroupId
        '
        Me.colGroupId.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroupId.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupId.Caption = "گروه"
        Me.colGroupId.ColumnEdit = Me.RepositoryItemImageComboBoxGroups
        Me.colGroupId.FieldName = "GroupId"
        Me.colGroupId.MaxWidth = 200
        Me.colGroupId.MinWidth = 80
        Me.colGroupId.Name = "colGroupId"
        Me.colGroupId.OptionsColumn.AllowEdit = False
        Me.colGroupId.OptionsColumn.AllowFocus = False
        Me.colGroupId.OptionsColumn.ReadOnly = True
        Me.colGroupId.Visible = True
        Me.colGroupId.VisibleIndex = 15
        Me.colGroupId.Width = 80
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'colComment
        '
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = "شرح"
        Me.colComment.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colComment.FieldName = "Comment"
        Me.colComment.MaxWidth = 400
        Me.colComment.MinWidth = 40
        Me.colComment.Name = "colComment"
        Me.colComment.OptionsColumn.AllowEdit = False
        Me.colComment.OptionsColumn.AllowFocus = False
        Me.colComment.OptionsColumn.ReadOnly = True
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 14
        Me.colComment.Width = 40
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colPersonID
        '
        Me.colPersonID.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonID.Caption = "مدیون"
        Me.colPersonID.ColumnEdit = Me.RepositoryItemSearchLookUpEditDueFor
        Me.colPersonID.FieldName = "PersonID"
        Me.colPersonID.Name = "colPersonID"
        Me.colPersonID.OptionsColumn.AllowEdit = False
        Me.colPersonID.OptionsColumn.AllowFocus = False
        Me.colPersonID.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemSearchLookUpEditDueFor
        '
        Me.RepositoryItemSearchLookUpEditDueFor.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditDueFor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditDueFor.DisplayMember = "FullName"
        Me.RepositoryItemSearchLookUpEditDueFor.Name = "RepositoryItemSearchLookUpEditDueFor"
        Me.RepositoryItemSearchLookUpEditDueFor.NullText = ""
        Me.RepositoryItemSearchLookUpEditDueFor.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditDueFor.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colID
        '
        Me.colID.AppearanceCell.Options.UseTextOptions = True
        Me.colID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colID.Caption = "ردیف"
        Me.colID.FieldName = "Id"
        Me.colID.MaxWidth = 80
        Me.colID.MinWidth = 40
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.OptionsColumn.ReadOnly = True
        Me.colID.OptionsFilter.AllowFilter = False
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        Me.colID.Width = 40
        '
        'colShared
        '
        Me.colShared.Caption = "همگانی"
        Me.colShared.FieldName = "Shared"
        Me.colShared.MaxWidth = 56
        Me.colShared.MinWidth = 56
        Me.colShared.Name = "colShared"
        Me.colShared.OptionsColumn.AllowEdit = False
        Me.colShared.OptionsColumn.AllowFocus = False
        Me.colShared.OptionsColumn.ReadOnly = True
        Me.colShared.Visible = True
        Me.colShared.VisibleIndex = 16
        Me.colShared.Width = 56
        '
        'colAdditionalTitle
        '
        Me.colAdditionalTitle.Caption = "موضوع"
        Me.colAdditionalTitle.FieldName = "AdditionalTitle"
        Me.colAdditionalTitle.MinWidth = 80
        Me.colAdditionalTitle.Name = "colAdditionalTitle"
        Me.colAdditionalTitle.OptionsColumn.AllowEdit = False
        Me.colAdditionalTitle.OptionsColumn.AllowFocus = False
        Me.colAdditionalTitle.OptionsColumn.ReadOnly = True
        Me.colAdditionalTitle.Visible = True
        Me.colAdditionalTitle.VisibleIndex = 6
        Me.colAdditionalTitle.Width = 80
        '
        'colDuesKindId
        '
        Me.colDuesKindId.Caption = "DuesKindId"
        Me.colDuesKindId.FieldName = "DuesKindId"
        Me.colDuesKindId.Name = "colDuesKindId"
        Me.colDuesKindId.OptionsColumn.AllowEdit = False
        Me.colDuesKindId.OptionsColumn.AllowFocus = False
        Me.colDuesKindId.OptionsColumn.ReadOnly = True
        '
        'colUnitIdnew
        '
        Me.colUnitIdnew.Caption = "UnitIdnew"
        Me.colUnitIdnew.FieldName = "UnitIdnew"
        Me.colUnitIdnew.Name = "colUnitIdnew"
        Me.colUnitIdnew.OptionsColumn.AllowEdit = False
        Me.colUnitIdnew.OptionsColumn.AllowFocus = False
        Me.colUnitIdnew.OptionsColumn.ReadOnly = True
        '
        'colDuesTypeId
        '
        Me.colDuesTypeId.Caption = "DuesTypeId"
        Me.colDuesTypeId.FieldName = "DuesTypeId"
        Me.colDuesTypeId.Name = "colDuesTypeId"
        Me.colDuesTypeId.OptionsColumn.AllowEdit = False
        Me.colDuesTypeId.OptionsColumn.AllowFocus = False
        Me.colDuesTypeId.OptionsColumn.ReadOnly = True
        '
        'colPersonName
        '
        Me.colPersonName.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonName.Caption = "مدیون"
        Me.colPersonName.FieldName = "PersonName"
        Me.colPersonName.MinWidth = 50
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.OptionsColumn.AllowEdit = False
        Me.colPersonName.OptionsColumn.AllowFocus = False
        Me.colPersonName.OptionsColumn.ReadOnly = True
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 4
        Me.colPersonName.Width = 54
        '
        'colPaidAmount
        '
        Me.colPaidAmount.Caption = "PaidAmount"
        Me.colPaidAmount.FieldName = "PaidAmount"
        Me.colPaidAmount.Name = "colPaidAmount"
        Me.colPaidAmount.OptionsColumn.AllowEdit = False
        Me.colPaidAmount.OptionsColumn.AllowFocus = False
        Me.colPaidAmount.OptionsColumn.ReadOnly = True
        '
        'colIsSystematic
        '
        Me.colIsSystematic.Caption = "ساختاری"
        Me.colIsSystematic.FieldName = "IsSystematic"
        Me.colIsSystematic.MaxWidth = 52
        Me.colIsSystematic.MinWidth = 52
        Me.colIsSystematic.Name = "colIsSystematic"
        Me.colIsSystematic.OptionsColumn.AllowEdit = False
        Me.colIsSystematic.OptionsColumn.AllowFocus = False
        Me.colIsSystematic.OptionsColumn.ReadOnly = True
        Me.colIsSystematic.Visible = True
        Me.colIsSystematic.VisibleIndex = 17
        Me.colIsSystematic.Width = 52
        '
        'colNoPenalty
        '
        Me.colNoPenalty.Caption = "جریمه ندارد"
        Me.colNoPenalty.FieldName = "NoPenalty"
        Me.colNoPenalty.MaxWidth = 70
        Me.colNoPenalty.MinWidth = 70
        Me.colNoPenalty.Name = "colNoPenalty"
        Me.colNoPenalty.OptionsColumn.AllowEdit = False
        Me.colNoPenalty.OptionsColumn.AllowFocus = False
        Me.colNoPenalty.OptionsColumn.ReadOnly = True
        Me.colNoPenalty.Visible = True
        Me.colNoPenalty.VisibleIndex = 13
        Me.colNoPenalty.Width = 70
        '
        'colCostID
        '
        Me.colCostID.Caption = "کد حسابداری"
        Me.colCostID.FieldName = "CostID"
        Me.colCostID.MaxWidth = 74
        Me.colCostID.MinWidth = 74
        Me.colCostID.Name = "colCostID"
        Me.colCostID.OptionsColumn.AllowEdit = False
        Me.colCostID.OptionsColumn.AllowFocus = False
        Me.colCostID.OptionsColumn.ReadOnly = True
        Me.colCostID.Visible = True
        Me.colCostID.VisibleIndex = 18
        Me.colCostID.Width = 74
        '
        'colPaymentDeadline
        '
        Me.colPaymentDeadline.Caption = "مهلت پرداخت"
        Me.colPaymentDeadline.FieldName = "PaymentDeadline"
        Me.colPaymentDeadline.MaxWidth = 84
        Me.colPaymentDeadline.MinWidth = 84
        Me.colPaymentDeadline.Name = "colPaymentDeadline"
        Me.colPaymentDeadline.OptionsColumn.AllowEdit = False
        Me.colPaymentDeadline.OptionsColumn.AllowFocus = False
        Me.colPaymentDeadline.OptionsColumn.ReadOnly = True
        Me.colPaymentDeadline.Visible = True
        Me.colPaymentDeadline.VisibleIndex = 12
        Me.colPaymentDeadline.Width = 84
        '
        'PersianDatePickerDate
        '
        Me.PersianDatePickerDate.EnterMoveNextControl = False
        Me.PersianDatePickerDate.LoadEmpty = False
        Me.PersianDatePickerDate.Location = New System.Drawing.Point(471, 38)
        Me.PersianDatePickerDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerDate.Name = "PersianDatePickerDate"
        Me.PersianDatePickerDate.ReadOnly = False
        Me.PersianDatePickerDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDate.Serial = "6300"
        Me.PersianDatePickerDate.Size = New System.Drawing.Size(160, 30)
        Me.PersianDatePickerDate.TabIndex = 3
        '
        'MarqueeProgressBarControl1
        '
        Me.MarqueeProgressBarControl1.EditValue = 0
        Me.MarqueeProgressBarControl1.Location = New System.Drawing.Point(16, 465)
        Me.MarqueeProgressBarControl1.Name = "MarqueeProgressBarControl1"
        Me.MarqueeProgressBarControl1.Properties.MarqueeAnimationSpeed = 40
        Me.MarqueeProgressBarControl1.Properties.Stopped = True
        Me.MarqueeProgressBarControl1.Size = New System.Drawing.Size(748, 14)
        Me.MarqueeProgressBarControl1.StyleController = Me.LayoutControl1
        Me.MarqueeProgressBarControl1.TabIndex = 90
        '
        'btnCorrect
        '
        Me.btnCorrect.Image = CType(resources.GetObject("btnCorrect.Image"), System.Drawing.Image)
        Me.btnCorrect.Location = New System.Drawing.Point(16, 407)
        Me.btnCorrect.Name = "btnCorrect"
        Me.btnCorrect.Size = New System.Drawing.Size(748, 54)
        Me.btnCorrect.StyleController = Me.LayoutControl1
        Me.btnCorrect.TabIndex = 89
        Me.btnCorrect.Text = "تصحیح"
        Me.btnCorrect.ToolTip = "این فرآیند نیازمند یک لحظه صبر می باشد."
        '
        'btnCheck
        '
        Me.btnCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCheck.Image = CType(resources.GetObject("btnCheck.Image"), System.Drawing.Image)
        Me.btnCheck.Location = New System.Drawing.Point(16, 72)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(748, 38)
        Me.btnCheck.StyleController = Me.LayoutControl1
        Me.btnCheck.TabIndex = 89
        Me.btnCheck.Text = "نمایش"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(4, 495)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(117, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "بستن"
        '
        'grdDuesWithOverPauments
        '
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.Append.Hint = "ایجاد سند حسابداری جدید"
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو ویرایش"
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش سند حسابداری"
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.EndEdit.Hint = "تایید اطلاعات ویرایش شده"
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.First.Hint = "برو به اولین سند حسابداری"
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.Last.Hint = "برو به آخرین سند حسابداری"
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.Next.Hint = "برو به سند حسابداری بعدی"
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.NextPage.Hint = "برو به یک صفحه قبلی"
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.Prev.Hint = "برو به سند حسابداری قبلی"
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.PrevPage.Hint = "برو به یک صفحه بعدی"
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.Remove.Hint = "حذف سند حسابداری"
        Me.grdDuesWithOverPauments.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdDuesWithOverPauments.EmbeddedNavigator.TextStringFormat = "ردیف {0} از {1}"
        Me.grdDuesWithOverPauments.Location = New System.Drawing.Point(16, 38)
        Me.grdDuesWithOverPauments.MainView = Me.grdviewDuesWithOverPauments
        Me.grdDuesWithOverPauments.Name = "grdDuesWithOverPauments"
        Me.grdDuesWithOverPauments.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1, Me.RepositoryItemMemoEdit2, Me.RepositoryItemSearchLookUpEdit1})
        Me.grdDuesWithOverPauments.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdDuesWithOverPauments.Size = New System.Drawing.Size(748, 441)
        Me.grdDuesWithOverPauments.TabIndex = 93
        Me.grdDuesWithOverPauments.UseEmbeddedNavigator = True
        Me.grdDuesWithOverPauments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewDuesWithOverPauments})
        '
        'grdviewDuesWithOverPauments
        '
        Me.grdviewDuesWithOverPauments.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.grdviewDuesWithOverPauments.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDuesWithOverPauments.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewDuesWithOverPauments.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDuesWithOverPauments.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewDuesWithOverPauments.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewDuesWithOverPauments.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewDuesWithOverPauments.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDuesWithOverPauments.AppearancePrint.GroupRow.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewDuesWithOverPauments.AppearancePrint.GroupRow.Options.UseFont = True
        Me.grdviewDuesWithOverPauments.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewDuesWithOverPauments.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewDuesWithOverPauments.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewDuesWithOverPauments.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewDuesWithOverPauments.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewDuesWithOverPauments.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDuesWithOverPauments.AppearancePrint.Row.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewDuesWithOverPauments.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewDuesWithOverPauments.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewDuesWithOverPauments.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewDuesWithOverPauments.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24})
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue2.Expression = "[ReadOnly] = True "
        GridFormatRule2.Column = Me.GridColumn8
        GridFormatRule2.Name = "FormatConditions1"
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.grdviewDuesWithOverPauments.FormatRules.Add(GridFormatRule2)
        Me.grdviewDuesWithOverPauments.GridControl = Me.grdDuesWithOverPauments
        Me.grdviewDuesWithOverPauments.GroupPanelText = "تقسیم بندی براساس "
        Me.grdviewDuesWithOverPauments.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Money", Nothing, "(جمع {0:n0})"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PartialPaidAmount", Nothing, "(جمع {0:n0})"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RemainigAmount", Nothing, "(جمع {0:n0})")})
        Me.grdviewDuesWithOverPauments.Name = "grdviewDuesWithOverPauments"
        Me.grdviewDuesWithOverPauments.OptionsFind.FindNullPrompt = "عبارتی برای جستجو وارد نشده است"
        Me.grdviewDuesWithOverPauments.OptionsFind.ShowCloseButton = False
        Me.grdviewDuesWithOverPauments.OptionsPrint.ExpandAllGroups = False
        Me.grdviewDuesWithOverPauments.OptionsPrint.PrintFilterInfo = True
        Me.grdviewDuesWithOverPauments.OptionsView.ColumnAutoWidth = False
        Me.grdviewDuesWithOverPauments.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewDuesWithOverPauments.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewDuesWithOverPauments.OptionsView.RowAutoHeight = True
        Me.grdviewDuesWithOverPauments.OptionsView.ShowGroupedColumns = True
        Me.grdviewDuesWithOverPauments.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "تاریخ"
        Me.GridColumn1.FieldName = "Date"
        Me.GridColumn1.MaxWidth = 84
        Me.GridColumn1.MinWidth = 84
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 84
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "مبلغ"
        Me.GridColumn2.DisplayFormat.FormatString = "n0"
        Me.GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn2.FieldName = "Money"
        Me.GridColumn2.MaxWidth = 200
        Me.GridColumn2.MinWidth = 80
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Money", "{0:n0}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 7
        Me.GridColumn2.Width = 80
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("B Nazanin", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "تسویه شده"
        Me.GridColumn3.FieldName = "Paid"
        Me.GridColumn3.MaxWidth = 250
        Me.GridColumn3.MinWidth = 64
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 10
        Me.GridColumn3.Width = 64
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "بلوک"
        Me.GridColumn4.FieldName = "UnitGroupName"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "واحد"
        Me.GridColumn5.FieldName = "UnitName"
        Me.GridColumn5.MaxWidth = 60
        Me.GridColumn5.MinWidth = 60
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.OptionsColumn.ReadOnly = True
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 60
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "تاریخ تسویه"
        Me.GridColumn6.FieldName = "PaidDate"
        Me.GridColumn6.MaxWidth = 84
        Me.GridColumn6.MinWidth = 84
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.OptionsColumn.ReadOnly = True
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 11
        Me.GridColumn6.Width = 84
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "عنوان "
        Me.GridColumn7.FieldName = "DueKindAsText"
        Me.GridColumn7.MaxWidth = 300
        Me.GridColumn7.MinWidth = 80
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        Me.GridColumn7.OptionsColumn.ReadOnly = True
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        Me.GridColumn7.Width = 80
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "مانده"
        Me.GridColumn9.DisplayFormat.FormatString = "n0"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "RemainigAmount"
        Me.GridColumn9.MaxWidth = 200
        Me.GridColumn9.MinWidth = 80
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.AllowFocus = False
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        Me.GridColumn9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RemainigAmount", "{0:n0}")})
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 9
        Me.GridColumn9.Width = 80
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "گروه"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.GridColumn10.FieldName = "GroupId"
        Me.GridColumn10.MaxWidth = 200
        Me.GridColumn10.MinWidth = 80
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowFocus = False
        Me.GridColumn10.OptionsColumn.ReadOnly = True
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 15
        Me.GridColumn10.Width = 80
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "شرح"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn11.FieldName = "Comment"
        Me.GridColumn11.MaxWidth = 400
        Me.GridColumn11.MinWidth = 40
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.AllowFocus = False
        Me.GridColumn11.OptionsColumn.ReadOnly = True
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 14
        Me.GridColumn11.Width = 40
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "مدیون"
        Me.GridColumn12.ColumnEdit = Me.RepositoryItemSearchLookUpEdit1
        Me.GridColumn12.FieldName = "PersonID"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.OptionsColumn.AllowFocus = False
        Me.GridColumn12.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1.DisplayMember = "FullName"
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.NullText = ""
        Me.RepositoryItemSearchLookUpEdit1.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEdit1.View = Me.GridView3
        '
        'GridView3
        '
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn13.Caption = "ردیف"
        Me.GridColumn13.FieldName = "Id"
        Me.GridColumn13.MaxWidth = 80
        Me.GridColumn13.MinWidth = 40
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.OptionsColumn.AllowFocus = False
        Me.GridColumn13.OptionsColumn.ReadOnly = True
        Me.GridColumn13.OptionsFilter.AllowFilter = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 0
        Me.GridColumn13.Width = 40
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "همگانی"
        Me.GridColumn14.FieldName = "Shared"
        Me.GridColumn14.MaxWidth = 56
        Me.GridColumn14.MinWidth = 56
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.OptionsColumn.AllowFocus = False
        Me.GridColumn14.OptionsColumn.ReadOnly = True
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 16
        Me.GridColumn14.Width = 56
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "موضوع"
        Me.GridColumn15.FieldName = "AdditionalTitle"
        Me.GridColumn15.MinWidth = 80
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.AllowFocus = False
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 6
        Me.GridColumn15.Width = 80
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "DuesKindId"
        Me.GridColumn16.FieldName = "DuesKindId"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.AllowFocus = False
        Me.GridColumn16.OptionsColumn.ReadOnly = True
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "UnitIdnew"
        Me.GridColumn17.FieldName = "UnitIdnew"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.AllowFocus = False
        Me.GridColumn17.OptionsColumn.ReadOnly = True
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "DuesTypeId"
        Me.GridColumn18.FieldName = "DuesTypeId"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.AllowFocus = False
        Me.GridColumn18.OptionsColumn.ReadOnly = True
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.Caption = "مدیون"
        Me.GridColumn19.FieldName = "PersonName"
        Me.GridColumn19.MinWidth = 50
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.OptionsColumn.AllowFocus = False
        Me.GridColumn19.OptionsColumn.ReadOnly = True
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 4
        Me.GridColumn19.Width = 54
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "PaidAmount"
        Me.GridColumn20.FieldName = "PaidAmount"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.OptionsColumn.AllowFocus = False
        Me.GridColumn20.OptionsColumn.ReadOnly = True
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "ساختاری"
        Me.GridColumn21.FieldName = "IsSystematic"
        Me.GridColumn21.MaxWidth = 52
        Me.GridColumn21.MinWidth = 52
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.OptionsColumn.AllowFocus = False
        Me.GridColumn21.OptionsColumn.ReadOnly = True
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 17
        Me.GridColumn21.Width = 52
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "جریمه ندارد"
        Me.GridColumn22.FieldName = "NoPenalty"
        Me.GridColumn22.MaxWidth = 70
        Me.GridColumn22.MinWidth = 70
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.OptionsColumn.AllowFocus = False
        Me.GridColumn22.OptionsColumn.ReadOnly = True
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 13
        Me.GridColumn22.Width = 70
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "کد حسابداری"
        Me.GridColumn23.FieldName = "CostID"
        Me.GridColumn23.MaxWidth = 74
        Me.GridColumn23.MinWidth = 74
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.OptionsColumn.AllowFocus = False
        Me.GridColumn23.OptionsColumn.ReadOnly = True
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 18
        Me.GridColumn23.Width = 74
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "مهلت پرداخت"
        Me.GridColumn24.FieldName = "PaymentDeadline"
        Me.GridColumn24.MaxWidth = 84
        Me.GridColumn24.MinWidth = 84
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.OptionsColumn.AllowFocus = False
        Me.GridColumn24.OptionsColumn.ReadOnly = True
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 12
        Me.GridColumn24.Width = 84
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem16, Me.EmptySpaceItem3, Me.TabbedControlGroup1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(780, 537)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnClose
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 491)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(121, 42)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(121, 491)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(655, 42)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.TabbedControlGroup1.Name = "LayoutControlGroup4"
        Me.TabbedControlGroup1.SelectedTabPage = Me.LayoutControlGroup2
        Me.TabbedControlGroup1.SelectedTabPageIndex = 0
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(776, 491)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup3})
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem1, Me.SimpleLabelItem1, Me.LayoutControlItem6, Me.LayoutControlItem4, Me.LayoutControlItem2, Me.EmptySpaceItem1})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(752, 445)
        Me.LayoutControlGroup2.Text = "مدیونیت سود و خسارت"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.PersianDatePickerDate
        Me.LayoutControlItem3.Location = New System.Drawing.Point(455, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(297, 34)
        Me.LayoutControlItem3.Text = "تاریخ مجاز حداکثر بدهکاری"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(130, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnCheck
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(752, 42)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.SimpleLabelItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(0, 76)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(752, 17)
        Me.SimpleLabelItem1.Text = "SimpleLabelItem1"
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(130, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.grdDues
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 93)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(752, 276)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnCorrect
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 369)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(752, 58)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.MarqueeProgressBarControl1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 427)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(752, 18)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(455, 34)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(752, 445)
        Me.LayoutControlGroup3.Text = "فاکتورهای باز شده"
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.grdDuesWithOverPauments
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(752, 445)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'optPaymentsCorrection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(780, 537)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optPaymentsCorrection"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تصحیح تسویه های گمشده"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grdDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditDueFor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDuesWithOverPauments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewDuesWithOverPauments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents btnCheck As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnCorrect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Private WithEvents MarqueeProgressBarControl1 As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleLabelItem1 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents PersianDatePickerDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents grdDues As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewDues As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDuesDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMoney As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitGroupName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatePay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDueKindAsText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartialPaidAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemainigAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxGroups As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colPersonID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditDueFor As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShared As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdditionalTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesKindId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitIdnew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesTypeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaidAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsSystematic As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoPenalty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaymentDeadline As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents grdDuesWithOverPauments As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewDuesWithOverPauments As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
