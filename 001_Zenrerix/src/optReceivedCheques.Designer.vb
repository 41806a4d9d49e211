<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optReceivedCheques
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optReceivedCheques))
        Me.colBank = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.grdReceivedCheques = New DevExpress.XtraGrid.GridControl()
        Me.GridViewReceivedCheques = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colChequeNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBranch = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCheckDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colPayKind = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecAmountDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReturnBackDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChequeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResidNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsCancel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colRecMoneyID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUsedInExp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxAccounts = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemImageComboBoxIncomeID = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemImageComboBoxRecMoneyID = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsShowUsedInCosts = New DevExpress.XtraEditors.ToggleSwitch()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbCheckDatePeriod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PersianDatePickerCheckDateFrom = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerCheckDateTo = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerRecDateFrom = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerRecDateTo = New PersianDatePicker.PersianDatePicker()
        Me.cmbRecAmountDatePeriod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRecDatePeriod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PersianDatePickerRecAmountDateFrom = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerRecAmountDateTo = New PersianDatePicker.PersianDatePicker()
        Me.tsWithNotReceived = New DevExpress.XtraEditors.ToggleSwitch()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSetChequePayDate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnList = New DevExpress.XtraEditors.SimpleButton()
        Me.tsWithCanceled = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRecAmountDateTo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRecAmountDateFrom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRecDateTo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRecDateFrom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCheckDateTo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCheckDateFrom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SplitterItem1 = New DevExpress.XtraLayout.SplitterItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdReceivedCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewReceivedCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxIncomeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxRecMoneyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.tsShowUsedInCosts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCheckDatePeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRecAmountDatePeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRecDatePeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithNotReceived.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithCanceled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRecAmountDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRecAmountDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRecDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRecDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheckDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheckDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitterItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colBank
        '
        Me.colBank.AppearanceCell.Options.UseTextOptions = True
        Me.colBank.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colBank.Caption = "بانک"
        Me.colBank.ColumnEdit = Me.RepositoryItemComboBox1
        Me.colBank.FieldName = "BankName"
        Me.colBank.MaxWidth = 81
        Me.colBank.MinWidth = 81
        Me.colBank.Name = "colBank"
        Me.colBank.OptionsColumn.AllowEdit = False
        Me.colBank.Visible = True
        Me.colBank.VisibleIndex = 1
        Me.colBank.Width = 81
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"آینده", "اقتصاد نوین", "انصار", "ایران زمین", "پارسیان", "پاسارگاد", "پست بانک ایران", "تجارت", "توسعه صادرات ایران", "توسعه تعاون", "خاورمیانه", "دی", "رفاه کارگران", "سامان", "سپه", "سرمایه", "سینا", "شهر", "صادرات ایران", "صنعت و معدن", "قرض‌الحسنه رسالت", "قرض‌الحسنه مهر ایران", "قوامین", "کار آفرین", "کشاورزی", "ملت", "مسکن", "ملی ایران", "میلت", "کارگشایی دی", "کشاورزی"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'grdReceivedCheques
        '
        Me.grdReceivedCheques.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.Append.Hint = "نوشته جدید اضافه شود"
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.CancelEdit.Hint = "عدم تغییر در زمینه خاصی"
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.Edit.Hint = "تغییر نوشتهٴ جاری"
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.EndEdit.Hint = "تایید تغییرات در زمینه خاصی"
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.First.Hint = "انتقال به اولین نوشتهٴ قابل مشاهده"
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.Last.Hint = "انتقال به آخرین نوشتهٴ قابل مشاهده"
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.Next.Hint = "انتقال به نوشتهٴ قابل مشاهده بعدی"
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.NextPage.Hint = "انتقال به صفحه بعد"
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.Prev.Hint = "انتقال به نوشته قابل مشاهده قبلی"
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.PrevPage.Hint = "انتقال به صفحه قبل"
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.Remove.Hint = "حذف Data"
        Me.grdReceivedCheques.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdReceivedCheques.EmbeddedNavigator.TextStringFormat = "نوشتهٴ {0} از {1}"
        Me.grdReceivedCheques.Font = New System.Drawing.Font("B Mitra", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdReceivedCheques.Location = New System.Drawing.Point(12, 12)
        Me.grdReceivedCheques.MainView = Me.GridViewReceivedCheques
        Me.grdReceivedCheques.Name = "grdReceivedCheques"
        Me.grdReceivedCheques.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxIncomeID, Me.RepositoryItemImageComboBoxRecMoneyID, Me.RepositoryItemComboBox1, Me.RepositoryItemTextEdit1, Me.RepositoryItemCheckEdit1, Me.RepositoryItemImageComboBoxAccounts})
        Me.grdReceivedCheques.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdReceivedCheques.Size = New System.Drawing.Size(714, 445)
        Me.grdReceivedCheques.TabIndex = 0
        Me.grdReceivedCheques.UseEmbeddedNavigator = True
        Me.grdReceivedCheques.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewReceivedCheques})
        '
        'GridViewReceivedCheques
        '
        Me.GridViewReceivedCheques.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.GridViewReceivedCheques.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewReceivedCheques.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewReceivedCheques.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewReceivedCheques.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridViewReceivedCheques.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridViewReceivedCheques.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridViewReceivedCheques.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewReceivedCheques.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridViewReceivedCheques.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewReceivedCheques.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridViewReceivedCheques.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewReceivedCheques.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridViewReceivedCheques.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridViewReceivedCheques.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridViewReceivedCheques.AppearancePrint.Row.Options.UseFont = True
        Me.GridViewReceivedCheques.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridViewReceivedCheques.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridViewReceivedCheques.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChequeNumber, Me.colBank, Me.colBranch, Me.colOwner, Me.colCheckDate, Me.colPayKind, Me.colRecAmountDate, Me.colResidNo, Me.colRecDate, Me.colPayer, Me.colAccountId, Me.colIsCancel, Me.colReturnBackDate, Me.colUsedInExp, Me.colChequeID, Me.colRecMoneyID})
        Me.GridViewReceivedCheques.GridControl = Me.grdReceivedCheques
        Me.GridViewReceivedCheques.GroupPanelText = "براساس ستون یا ستون های مورد نظر خود را به محل زیر کشانده و رها کنید"
        Me.GridViewReceivedCheques.Name = "GridViewReceivedCheques"
        Me.GridViewReceivedCheques.OptionsFind.AlwaysVisible = True
        Me.GridViewReceivedCheques.OptionsFind.FindNullPrompt = "عبارت مورد نظر خود را وارد کنید..."
        Me.GridViewReceivedCheques.OptionsFind.ShowCloseButton = False
        Me.GridViewReceivedCheques.OptionsPrint.PrintFilterInfo = True
        Me.GridViewReceivedCheques.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewReceivedCheques.OptionsView.ColumnAutoWidth = False
        Me.GridViewReceivedCheques.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewReceivedCheques.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewReceivedCheques.OptionsView.RowAutoHeight = True
        Me.GridViewReceivedCheques.OptionsView.ShowFooter = True
        Me.GridViewReceivedCheques.OptionsView.ShowGroupPanel = False
        Me.GridViewReceivedCheques.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCheckDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colChequeID, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colChequeNumber
        '
        Me.colChequeNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colChequeNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colChequeNumber.Caption = "شماره چک"
        Me.colChequeNumber.FieldName = "ChequeNumber"
        Me.colChequeNumber.MaxWidth = 120
        Me.colChequeNumber.MinWidth = 70
        Me.colChequeNumber.Name = "colChequeNumber"
        Me.colChequeNumber.OptionsColumn.AllowEdit = False
        Me.colChequeNumber.Visible = True
        Me.colChequeNumber.VisibleIndex = 0
        Me.colChequeNumber.Width = 70
        '
        'colBranch
        '
        Me.colBranch.AppearanceCell.Options.UseTextOptions = True
        Me.colBranch.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colBranch.Caption = "شعبه"
        Me.colBranch.FieldName = "Branch"
        Me.colBranch.MaxWidth = 100
        Me.colBranch.MinWidth = 80
        Me.colBranch.Name = "colBranch"
        Me.colBranch.OptionsColumn.AllowEdit = False
        Me.colBranch.Visible = True
        Me.colBranch.VisibleIndex = 2
        Me.colBranch.Width = 80
        '
        'colOwner
        '
        Me.colOwner.AppearanceCell.Options.UseTextOptions = True
        Me.colOwner.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colOwner.Caption = "سازنده چک"
        Me.colOwner.FieldName = "ChequeOwner"
        Me.colOwner.Name = "colOwner"
        Me.colOwner.OptionsColumn.AllowEdit = False
        Me.colOwner.Visible = True
        Me.colOwner.VisibleIndex = 3
        Me.colOwner.Width = 104
        '
        'colCheckDate
        '
        Me.colCheckDate.AppearanceCell.Options.UseTextOptions = True
        Me.colCheckDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCheckDate.Caption = "تاریخ چک"
        Me.colCheckDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colCheckDate.FieldName = "CheckDate"
        Me.colCheckDate.MaxWidth = 84
        Me.colCheckDate.MinWidth = 84
        Me.colCheckDate.Name = "colCheckDate"
        Me.colCheckDate.OptionsColumn.AllowEdit = False
        Me.colCheckDate.Visible = True
        Me.colCheckDate.VisibleIndex = 4
        Me.colCheckDate.Width = 84
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "([1-9][0-9][0-9][0-9]/(0[1-9]|1[0-2])/(0[1-9]|1[0-9]|2[0-9]|3[01]))|([1-9][0-9][0" & _
        "-9][7-9]/(0[1-9]|1[0-1])/3(0))|([1-9][0-9][0-9][7-9]/(0[1-9]|1[0-1])/3(1))|([1-" & _
        "9][0-9][0-9][0-9][7-9]/0((1 0)|(2 0)|(3 0)|(4 0)|(5 0)|(6 [0-2])|(7[0-2])|(8 [0" & _
        "-2])|(9 [0-2]))|([1-9][0-9][0-9][0-9][0|1|2|3|4|5|6|7]/11/3(0))|([1-9][0-9][0-9" & _
        "][0-9][0|1|2|3|4|5|6|7]/12/0)"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colPayKind
        '
        Me.colPayKind.AppearanceCell.Options.UseTextOptions = True
        Me.colPayKind.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPayKind.Caption = "مبلغ دریافتی"
        Me.colPayKind.DisplayFormat.FormatString = "n0"
        Me.colPayKind.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPayKind.FieldName = "PayAmount"
        Me.colPayKind.MinWidth = 100
        Me.colPayKind.Name = "colPayKind"
        Me.colPayKind.OptionsColumn.AllowEdit = False
        Me.colPayKind.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PayAmount", "{0:n0}")})
        Me.colPayKind.Visible = True
        Me.colPayKind.VisibleIndex = 5
        Me.colPayKind.Width = 111
        '
        'colRecAmountDate
        '
        Me.colRecAmountDate.AppearanceCell.Options.UseTextOptions = True
        Me.colRecAmountDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRecAmountDate.Caption = "تاریخ دریافت وجه"
        Me.colRecAmountDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colRecAmountDate.FieldName = "ReceivedAmountDate"
        Me.colRecAmountDate.MaxWidth = 84
        Me.colRecAmountDate.MinWidth = 84
        Me.colRecAmountDate.Name = "colRecAmountDate"
        Me.colRecAmountDate.OptionsColumn.AllowEdit = False
        Me.colRecAmountDate.Visible = True
        Me.colRecAmountDate.VisibleIndex = 6
        Me.colRecAmountDate.Width = 84
        '
        'colReturnBackDate
        '
        Me.colReturnBackDate.AppearanceCell.Options.UseTextOptions = True
        Me.colReturnBackDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colReturnBackDate.Caption = "مسترد شده در تاریخ"
        Me.colReturnBackDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colReturnBackDate.FieldName = "ReturnBackDate"
        Me.colReturnBackDate.MaxWidth = 84
        Me.colReturnBackDate.MinWidth = 84
        Me.colReturnBackDate.Name = "colReturnBackDate"
        Me.colReturnBackDate.OptionsColumn.AllowEdit = False
        Me.colReturnBackDate.Visible = True
        Me.colReturnBackDate.VisibleIndex = 12
        Me.colReturnBackDate.Width = 84
        '
        'colPayer
        '
        Me.colPayer.AppearanceCell.Options.UseTextOptions = True
        Me.colPayer.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPayer.Caption = "پرداخت کننده"
        Me.colPayer.FieldName = "PayerName"
        Me.colPayer.MinWidth = 80
        Me.colPayer.Name = "colPayer"
        Me.colPayer.OptionsColumn.AllowEdit = False
        Me.colPayer.Visible = True
        Me.colPayer.VisibleIndex = 9
        Me.colPayer.Width = 120
        '
        'colChequeID
        '
        Me.colChequeID.FieldName = "ID"
        Me.colChequeID.Name = "colChequeID"
        Me.colChequeID.OptionsColumn.AllowEdit = False
        Me.colChequeID.OptionsColumn.AllowFocus = False
        '
        'colResidNo
        '
        Me.colResidNo.AppearanceCell.Options.UseTextOptions = True
        Me.colResidNo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colResidNo.Caption = "رسید شماره"
        Me.colResidNo.FieldName = "RecMoneyNumber"
        Me.colResidNo.Name = "colResidNo"
        Me.colResidNo.OptionsColumn.AllowEdit = False
        Me.colResidNo.Visible = True
        Me.colResidNo.VisibleIndex = 7
        '
        'colRecDate
        '
        Me.colRecDate.AppearanceCell.Options.UseTextOptions = True
        Me.colRecDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRecDate.Caption = "تاریخ دریافت"
        Me.colRecDate.FieldName = "ReceivedDate"
        Me.colRecDate.MaxWidth = 84
        Me.colRecDate.MinWidth = 84
        Me.colRecDate.Name = "colRecDate"
        Me.colRecDate.OptionsColumn.AllowEdit = False
        Me.colRecDate.Visible = True
        Me.colRecDate.VisibleIndex = 8
        Me.colRecDate.Width = 84
        '
        'colIsCancel
        '
        Me.colIsCancel.Caption = "برگشتی"
        Me.colIsCancel.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colIsCancel.FieldName = "IsCancel"
        Me.colIsCancel.Name = "colIsCancel"
        Me.colIsCancel.OptionsColumn.AllowEdit = False
        Me.colIsCancel.Visible = True
        Me.colIsCancel.VisibleIndex = 11
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'colRecMoneyID
        '
        Me.colRecMoneyID.Caption = "رسید شماره"
        Me.colRecMoneyID.FieldName = "RecMoneyID"
        Me.colRecMoneyID.Name = "colRecMoneyID"
        Me.colRecMoneyID.OptionsColumn.AllowEdit = False
        Me.colRecMoneyID.OptionsColumn.AllowFocus = False
        '
        'colUsedInExp
        '
        Me.colUsedInExp.Caption = "استفاده شده در پرداخت هزینه"
        Me.colUsedInExp.FieldName = "UsedInExp"
        Me.colUsedInExp.Name = "colUsedInExp"
        Me.colUsedInExp.OptionsColumn.AllowEdit = False
        Me.colUsedInExp.Visible = True
        Me.colUsedInExp.VisibleIndex = 13
        '
        'colAccountId
        '
        Me.colAccountId.Caption = "شماره حساب"
        Me.colAccountId.ColumnEdit = Me.RepositoryItemImageComboBoxAccounts
        Me.colAccountId.FieldName = "AccountId"
        Me.colAccountId.MinWidth = 120
        Me.colAccountId.Name = "colAccountId"
        Me.colAccountId.Visible = True
        Me.colAccountId.VisibleIndex = 10
        Me.colAccountId.Width = 120
        '
        'RepositoryItemImageComboBoxAccounts
        '
        Me.RepositoryItemImageComboBoxAccounts.AutoHeight = False
        Me.RepositoryItemImageComboBoxAccounts.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxAccounts.Name = "RepositoryItemImageComboBoxAccounts"
        '
        'RepositoryItemImageComboBoxIncomeID
        '
        Me.RepositoryItemImageComboBoxIncomeID.AutoHeight = False
        Me.RepositoryItemImageComboBoxIncomeID.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxIncomeID.Name = "RepositoryItemImageComboBoxIncomeID"
        '
        'RepositoryItemImageComboBoxRecMoneyID
        '
        Me.RepositoryItemImageComboBoxRecMoneyID.AutoHeight = False
        Me.RepositoryItemImageComboBoxRecMoneyID.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxRecMoneyID.Name = "RepositoryItemImageComboBoxRecMoneyID"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 461)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(83, 38)
        Me.btnClose.StyleController = Me.LayoutControl2
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "خروج"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.tsShowUsedInCosts)
        Me.LayoutControl2.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl2.Controls.Add(Me.cmbCheckDatePeriod)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerCheckDateFrom)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerCheckDateTo)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerRecDateFrom)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerRecDateTo)
        Me.LayoutControl2.Controls.Add(Me.cmbRecAmountDatePeriod)
        Me.LayoutControl2.Controls.Add(Me.cmbRecDatePeriod)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerRecAmountDateFrom)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerRecAmountDateTo)
        Me.LayoutControl2.Controls.Add(Me.tsWithNotReceived)
        Me.LayoutControl2.Controls.Add(Me.btnClose)
        Me.LayoutControl2.Controls.Add(Me.btnCancel)
        Me.LayoutControl2.Controls.Add(Me.btnSetChequePayDate)
        Me.LayoutControl2.Controls.Add(Me.btnEdit)
        Me.LayoutControl2.Controls.Add(Me.grdReceivedCheques)
        Me.LayoutControl2.Controls.Add(Me.btnPrintList)
        Me.LayoutControl2.Controls.Add(Me.btnList)
        Me.LayoutControl2.Controls.Add(Me.tsWithCanceled)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1070, 292, 450, 400)
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(1003, 511)
        Me.LayoutControl2.TabIndex = 66
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'tsShowUsedInCosts
        '
        Me.tsShowUsedInCosts.EditValue = True
        Me.tsShowUsedInCosts.Location = New System.Drawing.Point(735, 340)
        Me.tsShowUsedInCosts.Name = "tsShowUsedInCosts"
        Me.tsShowUsedInCosts.Properties.OffText = "خیر"
        Me.tsShowUsedInCosts.Properties.OnText = "بله"
        Me.tsShowUsedInCosts.Size = New System.Drawing.Size(155, 24)
        Me.tsShowUsedInCosts.StyleController = Me.LayoutControl2
        Me.tsShowUsedInCosts.TabIndex = 69
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAccounts.Location = New System.Drawing.Point(735, 12)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccounts.Properties.Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(155, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl2
        Me.cmbAccounts.TabIndex = 112
        '
        'cmbCheckDatePeriod
        '
        Me.cmbCheckDatePeriod.EditValue = "دلخواه"
        Me.cmbCheckDatePeriod.Location = New System.Drawing.Point(735, 36)
        Me.cmbCheckDatePeriod.Name = "cmbCheckDatePeriod"
        Me.cmbCheckDatePeriod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCheckDatePeriod.Properties.DropDownRows = 8
        Me.cmbCheckDatePeriod.Properties.Items.AddRange(New Object() {" همه", "هفت روز گذشته", "یک ماه گذشته", "سه ماه گذشته", "شش ماه گذشته", "یک سال گذشته", "دلخواه", "دلخواه"})
        Me.cmbCheckDatePeriod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCheckDatePeriod.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbCheckDatePeriod.Size = New System.Drawing.Size(155, 20)
        Me.cmbCheckDatePeriod.StyleController = Me.LayoutControl2
        Me.cmbCheckDatePeriod.TabIndex = 72
        '
        'PersianDatePickerCheckDateFrom
        '
        Me.PersianDatePickerCheckDateFrom.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PersianDatePickerCheckDateFrom.Appearance.Options.UseFont = True
        Me.PersianDatePickerCheckDateFrom.EnterMoveNextControl = False
        Me.PersianDatePickerCheckDateFrom.LoadEmpty = False
        Me.PersianDatePickerCheckDateFrom.Location = New System.Drawing.Point(735, 60)
        Me.PersianDatePickerCheckDateFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerCheckDateFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerCheckDateFrom.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerCheckDateFrom.Name = "PersianDatePickerCheckDateFrom"
        Me.PersianDatePickerCheckDateFrom.ReadOnly = False
        Me.PersianDatePickerCheckDateFrom.Serial = "0"
        Me.PersianDatePickerCheckDateFrom.Size = New System.Drawing.Size(155, 30)
        Me.PersianDatePickerCheckDateFrom.TabIndex = 86
        '
        'PersianDatePickerCheckDateTo
        '
        Me.PersianDatePickerCheckDateTo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PersianDatePickerCheckDateTo.Appearance.Options.UseFont = True
        Me.PersianDatePickerCheckDateTo.EnterMoveNextControl = False
        Me.PersianDatePickerCheckDateTo.LoadEmpty = False
        Me.PersianDatePickerCheckDateTo.Location = New System.Drawing.Point(735, 94)
        Me.PersianDatePickerCheckDateTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerCheckDateTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerCheckDateTo.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerCheckDateTo.Name = "PersianDatePickerCheckDateTo"
        Me.PersianDatePickerCheckDateTo.ReadOnly = False
        Me.PersianDatePickerCheckDateTo.Serial = "0"
        Me.PersianDatePickerCheckDateTo.Size = New System.Drawing.Size(155, 30)
        Me.PersianDatePickerCheckDateTo.TabIndex = 87
        '
        'PersianDatePickerRecDateFrom
        '
        Me.PersianDatePickerRecDateFrom.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PersianDatePickerRecDateFrom.Appearance.Options.UseFont = True
        Me.PersianDatePickerRecDateFrom.EnterMoveNextControl = False
        Me.PersianDatePickerRecDateFrom.LoadEmpty = False
        Me.PersianDatePickerRecDateFrom.Location = New System.Drawing.Point(735, 152)
        Me.PersianDatePickerRecDateFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerRecDateFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerRecDateFrom.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerRecDateFrom.Name = "PersianDatePickerRecDateFrom"
        Me.PersianDatePickerRecDateFrom.ReadOnly = False
        Me.PersianDatePickerRecDateFrom.Serial = "0"
        Me.PersianDatePickerRecDateFrom.Size = New System.Drawing.Size(155, 30)
        Me.PersianDatePickerRecDateFrom.TabIndex = 87
        '
        'PersianDatePickerRecDateTo
        '
        Me.PersianDatePickerRecDateTo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PersianDatePickerRecDateTo.Appearance.Options.UseFont = True
        Me.PersianDatePickerRecDateTo.EnterMoveNextControl = False
        Me.PersianDatePickerRecDateTo.LoadEmpty = False
        Me.PersianDatePickerRecDateTo.Location = New System.Drawing.Point(735, 186)
        Me.PersianDatePickerRecDateTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerRecDateTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerRecDateTo.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerRecDateTo.Name = "PersianDatePickerRecDateTo"
        Me.PersianDatePickerRecDateTo.ReadOnly = False
        Me.PersianDatePickerRecDateTo.Serial = "0"
        Me.PersianDatePickerRecDateTo.Size = New System.Drawing.Size(155, 30)
        Me.PersianDatePickerRecDateTo.TabIndex = 87
        '
        'cmbRecAmountDatePeriod
        '
        Me.cmbRecAmountDatePeriod.EditValue = "دلخواه"
        Me.cmbRecAmountDatePeriod.Location = New System.Drawing.Point(735, 220)
        Me.cmbRecAmountDatePeriod.Name = "cmbRecAmountDatePeriod"
        Me.cmbRecAmountDatePeriod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRecAmountDatePeriod.Properties.DropDownRows = 8
        Me.cmbRecAmountDatePeriod.Properties.Items.AddRange(New Object() {" همه", "هفت روز گذشته", "یک ماه گذشته", "سه ماه گذشته", "شش ماه گذشته", "یک سال گذشته", "دلخواه", "دلخواه"})
        Me.cmbRecAmountDatePeriod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRecAmountDatePeriod.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbRecAmountDatePeriod.Size = New System.Drawing.Size(155, 20)
        Me.cmbRecAmountDatePeriod.StyleController = Me.LayoutControl2
        Me.cmbRecAmountDatePeriod.TabIndex = 73
        '
        'cmbRecDatePeriod
        '
        Me.cmbRecDatePeriod.EditValue = "دلخواه"
        Me.cmbRecDatePeriod.Location = New System.Drawing.Point(735, 128)
        Me.cmbRecDatePeriod.Name = "cmbRecDatePeriod"
        Me.cmbRecDatePeriod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRecDatePeriod.Properties.DropDownRows = 8
        Me.cmbRecDatePeriod.Properties.Items.AddRange(New Object() {" همه", "هفت روز گذشته", "یک ماه گذشته", "سه ماه گذشته", "شش ماه گذشته", "یک سال گذشته", "دلخواه", "دلخواه"})
        Me.cmbRecDatePeriod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRecDatePeriod.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbRecDatePeriod.Size = New System.Drawing.Size(155, 20)
        Me.cmbRecDatePeriod.StyleController = Me.LayoutControl2
        Me.cmbRecDatePeriod.TabIndex = 73
        '
        'PersianDatePickerRecAmountDateFrom
        '
        Me.PersianDatePickerRecAmountDateFrom.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PersianDatePickerRecAmountDateFrom.Appearance.Options.UseFont = True
        Me.PersianDatePickerRecAmountDateFrom.EnterMoveNextControl = False
        Me.PersianDatePickerRecAmountDateFrom.LoadEmpty = False
        Me.PersianDatePickerRecAmountDateFrom.Location = New System.Drawing.Point(735, 244)
        Me.PersianDatePickerRecAmountDateFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerRecAmountDateFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerRecAmountDateFrom.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerRecAmountDateFrom.Name = "PersianDatePickerRecAmountDateFrom"
        Me.PersianDatePickerRecAmountDateFrom.ReadOnly = False
        Me.PersianDatePickerRecAmountDateFrom.Serial = "0"
        Me.PersianDatePickerRecAmountDateFrom.Size = New System.Drawing.Size(155, 30)
        Me.PersianDatePickerRecAmountDateFrom.TabIndex = 87
        '
        'PersianDatePickerRecAmountDateTo
        '
        Me.PersianDatePickerRecAmountDateTo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PersianDatePickerRecAmountDateTo.Appearance.Options.UseFont = True
        Me.PersianDatePickerRecAmountDateTo.EnterMoveNextControl = False
        Me.PersianDatePickerRecAmountDateTo.LoadEmpty = False
        Me.PersianDatePickerRecAmountDateTo.Location = New System.Drawing.Point(735, 278)
        Me.PersianDatePickerRecAmountDateTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerRecAmountDateTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerRecAmountDateTo.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerRecAmountDateTo.Name = "PersianDatePickerRecAmountDateTo"
        Me.PersianDatePickerRecAmountDateTo.ReadOnly = False
        Me.PersianDatePickerRecAmountDateTo.Serial = "0"
        Me.PersianDatePickerRecAmountDateTo.Size = New System.Drawing.Size(155, 30)
        Me.PersianDatePickerRecAmountDateTo.TabIndex = 87
        '
        'tsWithNotReceived
        '
        Me.tsWithNotReceived.EditValue = True
        Me.tsWithNotReceived.Location = New System.Drawing.Point(735, 312)
        Me.tsWithNotReceived.Name = "tsWithNotReceived"
        Me.tsWithNotReceived.Properties.OffText = "خیر"
        Me.tsWithNotReceived.Properties.OnText = "بله"
        Me.tsWithNotReceived.Size = New System.Drawing.Size(155, 24)
        Me.tsWithNotReceived.StyleController = Me.LayoutControl2
        Me.tsWithNotReceived.TabIndex = 68
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(293, 461)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(124, 38)
        Me.btnCancel.StyleController = Me.LayoutControl2
        Me.btnCancel.TabIndex = 50
        Me.btnCancel.Text = "برگشت خورده"
        Me.btnCancel.ToolTip = "چک برگشت خورده است"
        '
        'btnSetChequePayDate
        '
        Me.btnSetChequePayDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSetChequePayDate.Image = CType(resources.GetObject("btnSetChequePayDate.Image"), System.Drawing.Image)
        Me.btnSetChequePayDate.Location = New System.Drawing.Point(421, 461)
        Me.btnSetChequePayDate.Name = "btnSetChequePayDate"
        Me.btnSetChequePayDate.Size = New System.Drawing.Size(146, 38)
        Me.btnSetChequePayDate.StyleController = Me.LayoutControl2
        Me.btnSetChequePayDate.TabIndex = 55
        Me.btnSetChequePayDate.Text = "تنظیم تاریخ وصول"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.Location = New System.Drawing.Point(571, 461)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(155, 38)
        Me.btnEdit.StyleController = Me.LayoutControl2
        Me.btnEdit.TabIndex = 60
        Me.btnEdit.Text = "ویرایش"
        '
        'btnPrintList
        '
        Me.btnPrintList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintList.Image = CType(resources.GetObject("btnPrintList.Image"), System.Drawing.Image)
        Me.btnPrintList.Location = New System.Drawing.Point(735, 461)
        Me.btnPrintList.Name = "btnPrintList"
        Me.btnPrintList.Size = New System.Drawing.Size(256, 38)
        Me.btnPrintList.StyleController = Me.LayoutControl2
        Me.btnPrintList.TabIndex = 72
        Me.btnPrintList.Text = "چاپ"
        '
        'btnList
        '
        Me.btnList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnList.Image = CType(resources.GetObject("btnList.Image"), System.Drawing.Image)
        Me.btnList.Location = New System.Drawing.Point(735, 396)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(256, 38)
        Me.btnList.StyleController = Me.LayoutControl2
        Me.btnList.TabIndex = 85
        Me.btnList.Text = "نمایش"
        '
        'tsWithCanceled
        '
        Me.tsWithCanceled.Location = New System.Drawing.Point(735, 368)
        Me.tsWithCanceled.Name = "tsWithCanceled"
        Me.tsWithCanceled.Properties.OffText = "خیر"
        Me.tsWithCanceled.Properties.OnText = "بله"
        Me.tsWithCanceled.Size = New System.Drawing.Size(155, 24)
        Me.tsWithCanceled.StyleController = Me.LayoutControl2
        Me.tsWithCanceled.TabIndex = 67
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.EmptySpaceItem1, Me.LayoutControlItem7, Me.LayoutControlItem12, Me.EmptySpaceItem3, Me.LayoutControlItem6, Me.LayoutControlItem10, Me.lciRecAmountDateTo, Me.lciRecAmountDateFrom, Me.LayoutControlItem9, Me.lciRecDateTo, Me.lciRecDateFrom, Me.LayoutControlItem11, Me.lciCheckDateTo, Me.lciCheckDateFrom, Me.LayoutControlItem8, Me.SplitterItem1, Me.LayoutControlItem13, Me.LayoutControlItem14})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1003, 511)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdReceivedCheques
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(718, 449)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnEdit
        Me.LayoutControlItem2.Location = New System.Drawing.Point(559, 449)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(170, 42)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(151, 42)
        Me.LayoutControlItem2.Name = "LayoutControlItem3"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(159, 42)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnSetChequePayDate
        Me.LayoutControlItem3.Location = New System.Drawing.Point(409, 449)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(150, 42)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(150, 42)
        Me.LayoutControlItem3.Name = "LayoutControlItem4"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(150, 42)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnCancel
        Me.LayoutControlItem4.Location = New System.Drawing.Point(281, 449)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(140, 42)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(124, 42)
        Me.LayoutControlItem4.Name = "LayoutControlItem7"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(128, 42)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnClose
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 449)
        Me.LayoutControlItem5.Name = "LayoutControlItem8"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(87, 42)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(87, 449)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(194, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnPrintList
        Me.LayoutControlItem7.Location = New System.Drawing.Point(723, 449)
        Me.LayoutControlItem7.Name = "LayoutControlItem11"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(260, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnList
        Me.LayoutControlItem12.Location = New System.Drawing.Point(723, 384)
        Me.LayoutControlItem12.Name = "LayoutControlItem10"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(260, 42)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(723, 426)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(260, 0)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(260, 10)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(260, 23)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.tsWithCanceled
        Me.LayoutControlItem6.Location = New System.Drawing.Point(723, 356)
        Me.LayoutControlItem6.Name = "LayoutControlItem9"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(260, 28)
        Me.LayoutControlItem6.Text = "نمایش رسید های برگشت خورده"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.tsWithNotReceived
        Me.LayoutControlItem10.Location = New System.Drawing.Point(723, 300)
        Me.LayoutControlItem10.Name = "LayoutControlItem2"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(260, 28)
        Me.LayoutControlItem10.Text = "نمایش رسید های دریافت نشده"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(98, 13)
        '
        'lciRecAmountDateTo
        '
        Me.lciRecAmountDateTo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRecAmountDateTo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRecAmountDateTo.Control = Me.PersianDatePickerRecAmountDateTo
        Me.lciRecAmountDateTo.Location = New System.Drawing.Point(723, 266)
        Me.lciRecAmountDateTo.Name = "lciRecAmountDateTo"
        Me.lciRecAmountDateTo.Size = New System.Drawing.Size(260, 34)
        Me.lciRecAmountDateTo.Text = "تا"
        Me.lciRecAmountDateTo.TextSize = New System.Drawing.Size(98, 13)
        Me.lciRecAmountDateTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciRecAmountDateFrom
        '
        Me.lciRecAmountDateFrom.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRecAmountDateFrom.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRecAmountDateFrom.Control = Me.PersianDatePickerRecAmountDateFrom
        Me.lciRecAmountDateFrom.Location = New System.Drawing.Point(723, 232)
        Me.lciRecAmountDateFrom.Name = "lciRecAmountDateFrom"
        Me.lciRecAmountDateFrom.Size = New System.Drawing.Size(260, 34)
        Me.lciRecAmountDateFrom.Text = "از"
        Me.lciRecAmountDateFrom.TextSize = New System.Drawing.Size(98, 13)
        Me.lciRecAmountDateFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem9.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem9.Control = Me.cmbRecAmountDatePeriod
        Me.LayoutControlItem9.Location = New System.Drawing.Point(723, 208)
        Me.LayoutControlItem9.Name = "LayoutControlItem34"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem9.Text = "تاریخ دریافت وجه"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(98, 13)
        '
        'lciRecDateTo
        '
        Me.lciRecDateTo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRecDateTo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRecDateTo.Control = Me.PersianDatePickerRecDateTo
        Me.lciRecDateTo.Location = New System.Drawing.Point(723, 174)
        Me.lciRecDateTo.Name = "lciRecDateTo"
        Me.lciRecDateTo.Size = New System.Drawing.Size(260, 34)
        Me.lciRecDateTo.Text = "تا"
        Me.lciRecDateTo.TextSize = New System.Drawing.Size(98, 13)
        Me.lciRecDateTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciRecDateFrom
        '
        Me.lciRecDateFrom.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRecDateFrom.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRecDateFrom.Control = Me.PersianDatePickerRecDateFrom
        Me.lciRecDateFrom.Location = New System.Drawing.Point(723, 140)
        Me.lciRecDateFrom.Name = "lciRecDateFrom"
        Me.lciRecDateFrom.Size = New System.Drawing.Size(260, 34)
        Me.lciRecDateFrom.Text = "از"
        Me.lciRecDateFrom.TextSize = New System.Drawing.Size(98, 13)
        Me.lciRecDateFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem11.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem11.Control = Me.cmbRecDatePeriod
        Me.LayoutControlItem11.Location = New System.Drawing.Point(723, 116)
        Me.LayoutControlItem11.Name = "LayoutControlItem36"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem11.Text = "تاریخ دریافت"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(98, 13)
        '
        'lciCheckDateTo
        '
        Me.lciCheckDateTo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCheckDateTo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCheckDateTo.Control = Me.PersianDatePickerCheckDateTo
        Me.lciCheckDateTo.Location = New System.Drawing.Point(723, 82)
        Me.lciCheckDateTo.Name = "lciCheckDateTo"
        Me.lciCheckDateTo.Size = New System.Drawing.Size(260, 34)
        Me.lciCheckDateTo.Text = "تا"
        Me.lciCheckDateTo.TextSize = New System.Drawing.Size(98, 13)
        Me.lciCheckDateTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciCheckDateFrom
        '
        Me.lciCheckDateFrom.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCheckDateFrom.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCheckDateFrom.Control = Me.PersianDatePickerCheckDateFrom
        Me.lciCheckDateFrom.Location = New System.Drawing.Point(723, 48)
        Me.lciCheckDateFrom.Name = "lciCheckDateFrom"
        Me.lciCheckDateFrom.Size = New System.Drawing.Size(260, 34)
        Me.lciCheckDateFrom.Text = "از"
        Me.lciCheckDateFrom.TextSize = New System.Drawing.Size(98, 13)
        Me.lciCheckDateFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem8.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem8.Control = Me.cmbCheckDatePeriod
        Me.LayoutControlItem8.Location = New System.Drawing.Point(723, 24)
        Me.LayoutControlItem8.Name = "LayoutControlItem33"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem8.Text = "تاریخ چک"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(98, 13)
        '
        'SplitterItem1
        '
        Me.SplitterItem1.AllowHotTrack = True
        Me.SplitterItem1.Location = New System.Drawing.Point(718, 0)
        Me.SplitterItem1.Name = "SplitterItem1"
        Me.SplitterItem1.Size = New System.Drawing.Size(5, 491)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem13.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem13.Control = Me.cmbAccounts
        Me.LayoutControlItem13.Location = New System.Drawing.Point(723, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem37"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(260, 24)
        Me.LayoutControlItem13.Text = "شماره حساب"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.tsShowUsedInCosts
        Me.LayoutControlItem14.Location = New System.Drawing.Point(723, 328)
        Me.LayoutControlItem14.Name = "LayoutControlItem29"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(260, 28)
        Me.LayoutControlItem14.Text = "نمایش استفاده شده در پرداخت هزینه"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(98, 13)
        '
        'optReceivedCheques
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1003, 511)
        Me.Controls.Add(Me.LayoutControl2)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1000, 396)
        Me.Name = "optReceivedCheques"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "لیست چک های دریافتی"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdReceivedCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewReceivedCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxIncomeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxRecMoneyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tsShowUsedInCosts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCheckDatePeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRecAmountDatePeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRecDatePeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithNotReceived.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithCanceled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRecAmountDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRecAmountDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRecDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRecDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheckDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheckDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitterItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdReceivedCheques As DevExpress.XtraGrid.GridControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridViewReceivedCheques As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colChequeNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCheckDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBranch As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOwner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBank As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxRecMoneyID As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemImageComboBoxIncomeID As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colReturnBackDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayKind As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecAmountDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colChequeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colResidNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsCancel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecMoneyID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSetChequePayDate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colUsedInExp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents tsWithCanceled As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents btnPrintList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbCheckDatePeriod As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbRecDatePeriod As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PersianDatePickerCheckDateFrom As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePickerRecDateTo As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePickerRecDateFrom As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePickerCheckDateTo As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePickerRecAmountDateTo As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePickerRecAmountDateFrom As PersianDatePicker.PersianDatePicker
    Friend WithEvents cmbRecAmountDatePeriod As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents tsWithNotReceived As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents SplitterItem1 As DevExpress.XtraLayout.SplitterItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciRecAmountDateTo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciRecAmountDateFrom As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciRecDateTo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciRecDateFrom As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciCheckDateTo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciCheckDateFrom As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colAccountId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxAccounts As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents cmbAccounts As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsShowUsedInCosts As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
End Class
