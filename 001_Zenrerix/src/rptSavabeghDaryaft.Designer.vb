Partial Class rptSavabeghDaryaft
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSavabeghDaryaft))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.colResidNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.GridViewRecMoneys = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMoney = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colisCancel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayKind = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReferenceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOldCredit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNewCredit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExtraPaid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDetails = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUsedInExp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayerId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnMoreInfo = New DevExpress.XtraEditors.SimpleButton()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItemPrintList = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemExport2Excel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemSaveAsPDF = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSendSMS = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.imgcmbPayMethod = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.PersonSelector1 = New PersonSelector()
        Me.btnSetPayer = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDocuments = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerTo = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerFrom = New PersianDatePicker.PersianDatePicker()
        Me.cmbPeriod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciCancel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciFromDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciToDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDocuments = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSetPayer = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSendSMS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tsWithAccountTransfer = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsPrintEachDuesKindAsOneRecord = New DevExpress.XtraEditors.ToggleSwitch()
        Me.btnGetForPattern = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPattern = New DevExpress.XtraEditors.ButtonEdit()
        Me.MemoExEditSMSText = New DevExpress.XtraEditors.MemoExEdit()
        Me.cmbKeywords = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.rdgrpChequeDateType = New DevExpress.XtraEditors.RadioGroup()
        Me.tsCheckChequeDate = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsPrintPenaltiesAsOneRecord = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsWithCanceled = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPrintPenaltiesAsOneRecord = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciChequeDateType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgSendSMS = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewRecMoneys, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcmbPayMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciToDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSetPayer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithAccountTransfer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.tsPrintEachDuesKindAsOneRecord.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPattern.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditSMSText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKeywords.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPrintPenaltiesAsOneRecord.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithCanceled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPrintPenaltiesAsOneRecord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgSendSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        Me.SuspendLayout()
        '
        'colResidNo
        '
        Me.colResidNo.AppearanceCell.Options.UseTextOptions = True
        Me.colResidNo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colResidNo.Caption = "شماره فاکتور"
        Me.colResidNo.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colResidNo.FieldName = "ResidNo"
        Me.colResidNo.MaxWidth = 81
        Me.colResidNo.MinWidth = 81
        Me.colResidNo.Name = "colResidNo"
        Me.colResidNo.OptionsColumn.AllowEdit = False
        Me.colResidNo.OptionsColumn.AllowFocus = False
        Me.colResidNo.OptionsColumn.FixedWidth = True
        Me.colResidNo.OptionsColumn.ReadOnly = True
        Me.colResidNo.Visible = True
        Me.colResidNo.VisibleIndex = 2
        Me.colResidNo.Width = 81
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'grdResult
        '
        Me.grdResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Hint = "جدید"
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Hint = "انصراف"
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Hint = "ذخیره"
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = "اولین"
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = "آخرین"
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "یک صفحه بعد"
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "یک صفحه قبل"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdResult.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdResult.Location = New System.Drawing.Point(12, 148)
        Me.grdResult.MainView = Me.GridViewRecMoneys
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.grdResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdResult.Size = New System.Drawing.Size(1093, 348)
        Me.grdResult.TabIndex = 0
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewRecMoneys})
        '
        'GridViewRecMoneys
        '
        Me.GridViewRecMoneys.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.GridViewRecMoneys.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewRecMoneys.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewRecMoneys.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewRecMoneys.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Nazanin", 9.75!)
        Me.GridViewRecMoneys.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridViewRecMoneys.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridViewRecMoneys.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewRecMoneys.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridViewRecMoneys.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewRecMoneys.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridViewRecMoneys.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridViewRecMoneys.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewRecMoneys.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewRecMoneys.AppearancePrint.Row.Font = New System.Drawing.Font("Nazanin", 9.75!)
        Me.GridViewRecMoneys.AppearancePrint.Row.Options.UseFont = True
        Me.GridViewRecMoneys.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridViewRecMoneys.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridViewRecMoneys.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colRecDate, Me.colMoney, Me.colPayer, Me.colComment, Me.colResidNo, Me.colisCancel, Me.colAccountID, Me.colPayKind, Me.colReferenceID, Me.colOldCredit, Me.colNewCredit, Me.colExtraPaid, Me.colDetails, Me.colUsedInExp, Me.colPayerId})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colResidNo
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Less
        StyleFormatCondition1.Value1 = CType(0, Short)
        Me.GridViewRecMoneys.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridViewRecMoneys.GridControl = Me.grdResult
        Me.GridViewRecMoneys.GroupPanelText = "جدولی که در پایین دیده می شود واریزی های گرفته شده است"
        Me.GridViewRecMoneys.Name = "GridViewRecMoneys"
        Me.GridViewRecMoneys.OptionsFind.AlwaysVisible = True
        Me.GridViewRecMoneys.OptionsFind.FindNullPrompt = "جستجو"
        Me.GridViewRecMoneys.OptionsFind.ShowCloseButton = False
        Me.GridViewRecMoneys.OptionsPrint.PrintFilterInfo = True
        Me.GridViewRecMoneys.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewRecMoneys.OptionsSelection.MultiSelect = True
        Me.GridViewRecMoneys.OptionsView.ColumnAutoWidth = False
        Me.GridViewRecMoneys.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewRecMoneys.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewRecMoneys.OptionsView.RowAutoHeight = True
        Me.GridViewRecMoneys.OptionsView.ShowFooter = True
        Me.GridViewRecMoneys.OptionsView.ShowGroupPanel = False
        Me.GridViewRecMoneys.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRecDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResidNo, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colID
        '
        Me.colID.Caption = "شماره پرداخت"
        Me.colID.FieldName = "ID"
        Me.colID.MaxWidth = 80
        Me.colID.MinWidth = 50
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.OptionsColumn.ReadOnly = True
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        Me.colID.Width = 50
        '
        'colRecDate
        '
        Me.colRecDate.AppearanceCell.Options.UseTextOptions = True
        Me.colRecDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRecDate.Caption = "تاریخ واریز"
        Me.colRecDate.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colRecDate.FieldName = "RecDate"
        Me.colRecDate.MaxWidth = 91
        Me.colRecDate.MinWidth = 91
        Me.colRecDate.Name = "colRecDate"
        Me.colRecDate.OptionsColumn.AllowEdit = False
        Me.colRecDate.OptionsColumn.AllowFocus = False
        Me.colRecDate.OptionsColumn.FixedWidth = True
        Me.colRecDate.OptionsColumn.ReadOnly = True
        Me.colRecDate.Visible = True
        Me.colRecDate.VisibleIndex = 3
        Me.colRecDate.Width = 91
        '
        'colMoney
        '
        Me.colMoney.AppearanceCell.Options.UseTextOptions = True
        Me.colMoney.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colMoney.Caption = "مبلغ پرداخت"
        Me.colMoney.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colMoney.DisplayFormat.FormatString = "n0"
        Me.colMoney.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMoney.FieldName = "Money"
        Me.colMoney.MaxWidth = 150
        Me.colMoney.MinWidth = 100
        Me.colMoney.Name = "colMoney"
        Me.colMoney.OptionsColumn.AllowEdit = False
        Me.colMoney.OptionsColumn.AllowFocus = False
        Me.colMoney.OptionsColumn.FixedWidth = True
        Me.colMoney.OptionsColumn.ReadOnly = True
        Me.colMoney.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Money", "جمع کل: {0:n0} تومان")})
        Me.colMoney.Visible = True
        Me.colMoney.VisibleIndex = 4
        Me.colMoney.Width = 80
        '
        'colPayer
        '
        Me.colPayer.Caption = "پرداخت کننده"
        Me.colPayer.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPayer.FieldName = "Payer"
        Me.colPayer.MaxWidth = 150
        Me.colPayer.MinWidth = 80
        Me.colPayer.Name = "colPayer"
        Me.colPayer.OptionsColumn.AllowEdit = False
        Me.colPayer.OptionsColumn.AllowFocus = False
        Me.colPayer.OptionsColumn.ReadOnly = True
        Me.colPayer.Visible = True
        Me.colPayer.VisibleIndex = 1
        Me.colPayer.Width = 100
        '
        'colComment
        '
        Me.colComment.Caption = "توضیحات جاری"
        Me.colComment.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colComment.FieldName = "Comment"
        Me.colComment.MaxWidth = 150
        Me.colComment.MinWidth = 150
        Me.colComment.Name = "colComment"
        Me.colComment.OptionsColumn.AllowEdit = False
        Me.colComment.OptionsColumn.AllowFocus = False
        Me.colComment.OptionsColumn.ReadOnly = True
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 8
        Me.colComment.Width = 150
        '
        'colisCancel
        '
        Me.colisCancel.AppearanceCell.Options.UseTextOptions = True
        Me.colisCancel.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colisCancel.Caption = "برگشت"
        Me.colisCancel.FieldName = "isCancel"
        Me.colisCancel.MaxWidth = 48
        Me.colisCancel.MinWidth = 48
        Me.colisCancel.Name = "colisCancel"
        Me.colisCancel.OptionsColumn.AllowEdit = False
        Me.colisCancel.OptionsColumn.FixedWidth = True
        Me.colisCancel.OptionsColumn.ReadOnly = True
        Me.colisCancel.Width = 47
        '
        'colAccountID
        '
        Me.colAccountID.Caption = "حساب"
        Me.colAccountID.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colAccountID.FieldName = "AccountID"
        Me.colAccountID.MaxWidth = 100
        Me.colAccountID.MinWidth = 80
        Me.colAccountID.Name = "colAccountID"
        Me.colAccountID.OptionsColumn.AllowEdit = False
        Me.colAccountID.OptionsColumn.AllowFocus = False
        Me.colAccountID.OptionsColumn.ReadOnly = True
        Me.colAccountID.Visible = True
        Me.colAccountID.VisibleIndex = 7
        Me.colAccountID.Width = 90
        '
        'colPayKind
        '
        Me.colPayKind.Caption = "شیوه پرداخت"
        Me.colPayKind.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPayKind.FieldName = "PayKind"
        Me.colPayKind.MaxWidth = 100
        Me.colPayKind.MinWidth = 100
        Me.colPayKind.Name = "colPayKind"
        Me.colPayKind.OptionsColumn.AllowEdit = False
        Me.colPayKind.OptionsColumn.AllowFocus = False
        Me.colPayKind.OptionsColumn.ReadOnly = True
        Me.colPayKind.Visible = True
        Me.colPayKind.VisibleIndex = 5
        Me.colPayKind.Width = 100
        '
        'colReferenceID
        '
        Me.colReferenceID.Caption = "شناسه پیگیری"
        Me.colReferenceID.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colReferenceID.FieldName = "ReferenceID"
        Me.colReferenceID.MaxWidth = 100
        Me.colReferenceID.MinWidth = 80
        Me.colReferenceID.Name = "colReferenceID"
        Me.colReferenceID.OptionsColumn.AllowEdit = False
        Me.colReferenceID.OptionsColumn.AllowFocus = False
        Me.colReferenceID.OptionsColumn.ReadOnly = True
        Me.colReferenceID.Visible = True
        Me.colReferenceID.VisibleIndex = 6
        Me.colReferenceID.Width = 80
        '
        'colOldCredit
        '
        Me.colOldCredit.FieldName = "OldCredit"
        Me.colOldCredit.Name = "colOldCredit"
        '
        'colNewCredit
        '
        Me.colNewCredit.FieldName = "NewCredit"
        Me.colNewCredit.Name = "colNewCredit"
        '
        'colExtraPaid
        '
        Me.colExtraPaid.FieldName = "ExtraPaid"
        Me.colExtraPaid.Name = "colExtraPaid"
        '
        'colDetails
        '
        Me.colDetails.Caption = "شرح پرداخت"
        Me.colDetails.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colDetails.FieldName = "Details"
        Me.colDetails.MaxWidth = 500
        Me.colDetails.Name = "colDetails"
        Me.colDetails.OptionsColumn.AllowEdit = False
        Me.colDetails.OptionsColumn.ReadOnly = True
        Me.colDetails.Visible = True
        Me.colDetails.VisibleIndex = 9
        Me.colDetails.Width = 102
        '
        'colUsedInExp
        '
        Me.colUsedInExp.Caption = "استفاده شده"
        Me.colUsedInExp.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colUsedInExp.FieldName = "UsedInExp"
        Me.colUsedInExp.Name = "colUsedInExp"
        Me.colUsedInExp.OptionsColumn.AllowEdit = False
        Me.colUsedInExp.OptionsColumn.ReadOnly = True
        Me.colUsedInExp.Visible = True
        Me.colUsedInExp.VisibleIndex = 10
        '
        'colPayerId
        '
        Me.colPayerId.Caption = "شناسه پرداخت کننده"
        Me.colPayerId.FieldName = "PayerID"
        Me.colPayerId.Name = "colPayerId"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 500)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(130, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "بستن"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.btnMoreInfo)
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.btnSendSMS)
        Me.LayoutControl1.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl1.Controls.Add(Me.imgcmbPayMethod)
        Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnSetPayer)
        Me.LayoutControl1.Controls.Add(Me.btnDocuments)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerTo)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerFrom)
        Me.LayoutControl1.Controls.Add(Me.cmbPeriod)
        Me.LayoutControl1.Controls.Add(Me.btnEdit)
        Me.LayoutControl1.Controls.Add(Me.btnList)
        Me.LayoutControl1.Controls.Add(Me.btnCancel)
        Me.LayoutControl1.Controls.Add(Me.grdResult)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(616, 356, 250, 350)
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1117, 550)
        Me.LayoutControl1.TabIndex = 12
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnMoreInfo
        '
        Me.btnMoreInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMoreInfo.Appearance.Options.UseTextOptions = True
        Me.btnMoreInfo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnMoreInfo.Image = CType(resources.GetObject("btnMoreInfo.Image"), System.Drawing.Image)
        Me.btnMoreInfo.Location = New System.Drawing.Point(264, 500)
        Me.btnMoreInfo.Name = "btnMoreInfo"
        Me.btnMoreInfo.Size = New System.Drawing.Size(138, 38)
        Me.btnMoreInfo.StyleController = Me.LayoutControl1
        Me.btnMoreInfo.TabIndex = 101
        Me.btnMoreInfo.Text = "اطلاعات بیشتر"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(757, 500)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(137, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl1
        Me.DropDownButtonPrint.TabIndex = 101
        Me.DropDownButtonPrint.Text = "چاپ"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemPrintList), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItemPrintList
        '
        Me.BarButtonItemPrintList.Caption = "فهرست"
        Me.BarButtonItemPrintList.Id = 3
        Me.BarButtonItemPrintList.Name = "BarButtonItemPrintList"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "C2E"
        Me.BarButtonItemExport2Excel.Id = 4
        Me.BarButtonItemExport2Excel.Name = "BarButtonItemExport2Excel"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItemSaveAsPDF, Me.BarButtonItemPrintList, Me.BarButtonItemExport2Excel})
        Me.BarManager1.MaxItemId = 5
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1155, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 550)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1155, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 550)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1155, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 550)
        '
        'BarButtonItemSaveAsPDF
        '
        Me.BarButtonItemSaveAsPDF.Caption = "ذخیره در سرور با قالب مطلوب"
        Me.BarButtonItemSaveAsPDF.Id = 2
        Me.BarButtonItemSaveAsPDF.ImageOptions.Image = CType(resources.GetObject("BarButtonItemSaveAsPDF.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemSaveAsPDF.Name = "BarButtonItemSaveAsPDF"
        '
        'btnSendSMS
        '
        Me.btnSendSMS.Appearance.Options.UseTextOptions = True
        Me.btnSendSMS.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnSendSMS.Image = CType(resources.GetObject("btnSendSMS.Image"), System.Drawing.Image)
        Me.btnSendSMS.Location = New System.Drawing.Point(661, 500)
        Me.btnSendSMS.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSendSMS.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnSendSMS.Name = "btnSendSMS"
        Me.btnSendSMS.Size = New System.Drawing.Size(92, 38)
        Me.btnSendSMS.StyleController = Me.LayoutControl1
        Me.btnSendSMS.TabIndex = 102
        Me.btnSendSMS.Text = "ارسال"
        Me.btnSendSMS.ToolTip = "ارسال اطلاعات پرداخت برای پرداخت کنندگان"
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAccounts.Location = New System.Drawing.Point(609, 46)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccounts.Properties.Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(185, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl1
        Me.cmbAccounts.TabIndex = 101
        '
        'imgcmbPayMethod
        '
        Me.imgcmbPayMethod.EditValue = 0
        Me.imgcmbPayMethod.Location = New System.Drawing.Point(834, 46)
        Me.imgcmbPayMethod.MenuManager = Me.BarManager1
        Me.imgcmbPayMethod.Name = "imgcmbPayMethod"
        Me.imgcmbPayMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.imgcmbPayMethod.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("همه", 0, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("رایانه ای", 8, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("نقدی", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("سفته", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("چک", 3, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("حواله", 4, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("مشارکت", 5, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("مانده حساب", 6, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("واریز سهامداران", 9, -1)})
        Me.imgcmbPayMethod.Size = New System.Drawing.Size(208, 20)
        Me.imgcmbPayMethod.StyleController = Me.LayoutControl1
        Me.imgcmbPayMethod.TabIndex = 101
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = False
        Me.PersonSelector1.CanClear = True
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(609, 12)
        Me.PersonSelector1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 22)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = False
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = True
        Me.PersonSelector1.ShowUnitCodeColumn = True
        Me.PersonSelector1.Size = New System.Drawing.Size(433, 30)
        Me.PersonSelector1.TabIndex = 86
        Me.PersonSelector1.WithUnknown = True
        '
        'btnSetPayer
        '
        Me.btnSetPayer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSetPayer.Image = CType(resources.GetObject("btnSetPayer.Image"), System.Drawing.Image)
        Me.btnSetPayer.Location = New System.Drawing.Point(406, 500)
        Me.btnSetPayer.Name = "btnSetPayer"
        Me.btnSetPayer.Size = New System.Drawing.Size(164, 38)
        Me.btnSetPayer.StyleController = Me.LayoutControl1
        Me.btnSetPayer.TabIndex = 85
        Me.btnSetPayer.Text = "اختصاصی کردن گیرنده"
        '
        'btnDocuments
        '
        Me.btnDocuments.Appearance.Options.UseTextOptions = True
        Me.btnDocuments.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDocuments.Image = CType(resources.GetObject("btnDocuments.Image"), System.Drawing.Image)
        Me.btnDocuments.Location = New System.Drawing.Point(898, 500)
        Me.btnDocuments.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDocuments.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDocuments.Name = "btnDocuments"
        Me.btnDocuments.Size = New System.Drawing.Size(126, 38)
        Me.btnDocuments.StyleController = Me.LayoutControl1
        Me.btnDocuments.TabIndex = 17
        Me.btnDocuments.Text = "فاکتورهای مربوطه"
        Me.btnDocuments.ToolTip = "لیست فاکتورهای شامل در گزارش"
        '
        'PersianDatePickerTo
        '
        Me.PersianDatePickerTo.EnterMoveNextControl = False
        Me.PersianDatePickerTo.LoadEmpty = False
        Me.PersianDatePickerTo.Location = New System.Drawing.Point(609, 114)
        Me.PersianDatePickerTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerTo.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerTo.Name = "PersianDatePickerTo"
        Me.PersianDatePickerTo.ReadOnly = False
        Me.PersianDatePickerTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerTo.Serial = "1396/09/30"
        Me.PersianDatePickerTo.Size = New System.Drawing.Size(210, 30)
        Me.PersianDatePickerTo.TabIndex = 63
        '
        'PersianDatePickerFrom
        '
        Me.PersianDatePickerFrom.EnterMoveNextControl = False
        Me.PersianDatePickerFrom.LoadEmpty = False
        Me.PersianDatePickerFrom.Location = New System.Drawing.Point(834, 114)
        Me.PersianDatePickerFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerFrom.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerFrom.Name = "PersianDatePickerFrom"
        Me.PersianDatePickerFrom.ReadOnly = False
        Me.PersianDatePickerFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerFrom.Serial = "1396/09/30"
        Me.PersianDatePickerFrom.Size = New System.Drawing.Size(208, 30)
        Me.PersianDatePickerFrom.TabIndex = 63
        '
        'cmbPeriod
        '
        Me.cmbPeriod.EditValue = "ماه اخیر"
        Me.cmbPeriod.Location = New System.Drawing.Point(609, 80)
        Me.cmbPeriod.Name = "cmbPeriod"
        Me.cmbPeriod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPeriod.Properties.DropDownRows = 8
        Me.cmbPeriod.Properties.Items.AddRange(New Object() {"مشخص", "سه روز اخیر", "هفته اخیر", "ماه اخیر", "شش ماه اخیر", "سال اخیر", "سال های اخیر", "همه"})
        Me.cmbPeriod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPeriod.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPeriod.Size = New System.Drawing.Size(433, 20)
        Me.cmbPeriod.StyleController = Me.LayoutControl1
        Me.cmbPeriod.TabIndex = 28
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.Location = New System.Drawing.Point(1028, 500)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(77, 38)
        Me.btnEdit.StyleController = Me.LayoutControl1
        Me.btnEdit.TabIndex = 50
        Me.btnEdit.Text = "ویرایش"
        '
        'btnList
        '
        Me.btnList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnList.Image = CType(resources.GetObject("btnList.Image"), System.Drawing.Image)
        Me.btnList.Location = New System.Drawing.Point(491, 12)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(114, 132)
        Me.btnList.StyleController = Me.LayoutControl1
        Me.btnList.TabIndex = 84
        Me.btnList.Text = "رازهای  پرداخت"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(574, 500)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(83, 38)
        Me.btnCancel.StyleController = Me.LayoutControl1
        Me.btnCancel.TabIndex = 49
        Me.btnCancel.Text = "لغو تغییر"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.EmptySpaceItem1, Me.lciCancel, Me.LayoutControlItem4, Me.EmptySpaceItem2, Me.LayoutControlItem9, Me.LayoutControlItem5, Me.lciFromDate, Me.lciToDate, Me.lciDocuments, Me.lciSetPayer, Me.LayoutControlItem10, Me.LayoutControlItem12, Me.LayoutControlItem14, Me.lciSendSMS, Me.LayoutControlItem15, Me.LayoutControlItem6})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1117, 550)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdResult
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 136)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1097, 352)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnClose
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 488)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(134, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(134, 488)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(118, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciCancel
        '
        Me.lciCancel.Control = Me.btnCancel
        Me.lciCancel.Location = New System.Drawing.Point(562, 488)
        Me.lciCancel.MaxSize = New System.Drawing.Size(97, 42)
        Me.lciCancel.MinSize = New System.Drawing.Size(87, 42)
        Me.lciCancel.Name = "lciCancel"
        Me.lciCancel.Size = New System.Drawing.Size(87, 42)
        Me.lciCancel.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciCancel.TextSize = New System.Drawing.Size(0, 0)
        Me.lciCancel.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnList
        Me.LayoutControlItem4.Location = New System.Drawing.Point(479, 0)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(118, 0)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(113, 48)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(118, 136)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(479, 136)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnEdit
        Me.LayoutControlItem9.Location = New System.Drawing.Point(1016, 488)
        Me.LayoutControlItem9.MaxSize = New System.Drawing.Size(100, 42)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(81, 42)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(81, 42)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Font = New System.Drawing.Font("Nazanin", 9.75!)
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.cmbPeriod
        Me.LayoutControlItem5.Location = New System.Drawing.Point(597, 68)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(0, 34)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(117, 34)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(500, 34)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = "دوره"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(60, 21)
        '
        'lciFromDate
        '
        Me.lciFromDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciFromDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciFromDate.Control = Me.PersianDatePickerFrom
        Me.lciFromDate.Location = New System.Drawing.Point(822, 102)
        Me.lciFromDate.MaxSize = New System.Drawing.Size(275, 34)
        Me.lciFromDate.MinSize = New System.Drawing.Size(275, 34)
        Me.lciFromDate.Name = "lciFromDate"
        Me.lciFromDate.Size = New System.Drawing.Size(275, 34)
        Me.lciFromDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciFromDate.Text = "از تاریخ"
        Me.lciFromDate.TextSize = New System.Drawing.Size(60, 13)
        Me.lciFromDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.OnlyInCustomization
        '
        'lciToDate
        '
        Me.lciToDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciToDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciToDate.Control = Me.PersianDatePickerTo
        Me.lciToDate.Location = New System.Drawing.Point(597, 102)
        Me.lciToDate.Name = "lciToDate"
        Me.lciToDate.Size = New System.Drawing.Size(225, 34)
        Me.lciToDate.Text = "تا تاریخ"
        Me.lciToDate.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciToDate.TextSize = New System.Drawing.Size(6, 13)
        Me.lciToDate.TextToControlDistance = 5
        Me.lciToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.OnlyInCustomization
        '
        'lciDocuments
        '
        Me.lciDocuments.Control = Me.btnDocuments
        Me.lciDocuments.Location = New System.Drawing.Point(886, 488)
        Me.lciDocuments.MaxSize = New System.Drawing.Size(140, 42)
        Me.lciDocuments.MinSize = New System.Drawing.Size(130, 42)
        Me.lciDocuments.Name = "lciDocuments"
        Me.lciDocuments.Size = New System.Drawing.Size(130, 42)
        Me.lciDocuments.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciDocuments.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDocuments.TextVisible = False
        '
        'lciSetPayer
        '
        Me.lciSetPayer.Control = Me.btnSetPayer
        Me.lciSetPayer.Location = New System.Drawing.Point(394, 488)
        Me.lciSetPayer.MaxSize = New System.Drawing.Size(178, 42)
        Me.lciSetPayer.MinSize = New System.Drawing.Size(168, 42)
        Me.lciSetPayer.Name = "lciSetPayer"
        Me.lciSetPayer.Size = New System.Drawing.Size(168, 42)
        Me.lciSetPayer.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciSetPayer.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSetPayer.TextVisible = False
        Me.lciSetPayer.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.OnlyInCustomization
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem10.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem10.Control = Me.PersonSelector1
        Me.LayoutControlItem10.Location = New System.Drawing.Point(597, 0)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(500, 34)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(500, 34)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(500, 34)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.Text = "وصول کننده"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(60, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem12.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem12.Control = Me.imgcmbPayMethod
        Me.LayoutControlItem12.Location = New System.Drawing.Point(822, 34)
        Me.LayoutControlItem12.MaxSize = New System.Drawing.Size(367, 34)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(117, 34)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(275, 34)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.Text = "شیوه پرداخت"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(60, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.cmbAccounts
        Me.LayoutControlItem14.Location = New System.Drawing.Point(597, 34)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(225, 34)
        Me.LayoutControlItem14.Text = "حساب"
        Me.LayoutControlItem14.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(31, 13)
        Me.LayoutControlItem14.TextToControlDistance = 5
        '
        'lciSendSMS
        '
        Me.lciSendSMS.Control = Me.btnSendSMS
        Me.lciSendSMS.Location = New System.Drawing.Point(649, 488)
        Me.lciSendSMS.MaxSize = New System.Drawing.Size(105, 42)
        Me.lciSendSMS.MinSize = New System.Drawing.Size(96, 42)
        Me.lciSendSMS.Name = "lciSendSMS"
        Me.lciSendSMS.Size = New System.Drawing.Size(96, 42)
        Me.lciSendSMS.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciSendSMS.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSendSMS.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem15.Location = New System.Drawing.Point(745, 488)
        Me.LayoutControlItem15.MaxSize = New System.Drawing.Size(141, 42)
        Me.LayoutControlItem15.MinSize = New System.Drawing.Size(141, 42)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(141, 42)
        Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnMoreInfo
        Me.LayoutControlItem6.Location = New System.Drawing.Point(252, 488)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(142, 42)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(142, 42)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(142, 42)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'tsWithAccountTransfer
        '
        Me.tsWithAccountTransfer.Location = New System.Drawing.Point(4, 102)
        Me.tsWithAccountTransfer.Name = "tsWithAccountTransfer"
        Me.tsWithAccountTransfer.Properties.OffText = "خیر"
        Me.tsWithAccountTransfer.Properties.OnText = "بله"
        Me.tsWithAccountTransfer.Size = New System.Drawing.Size(156, 24)
        Me.tsWithAccountTransfer.StyleController = Me.LayoutControl2
        Me.tsWithAccountTransfer.TabIndex = 51
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.tsPrintEachDuesKindAsOneRecord)
        Me.LayoutControl2.Controls.Add(Me.btnGetForPattern)
        Me.LayoutControl2.Controls.Add(Me.btnPattern)
        Me.LayoutControl2.Controls.Add(Me.MemoExEditSMSText)
        Me.LayoutControl2.Controls.Add(Me.cmbKeywords)
        Me.LayoutControl2.Controls.Add(Me.rdgrpChequeDateType)
        Me.LayoutControl2.Controls.Add(Me.tsCheckChequeDate)
        Me.LayoutControl2.Controls.Add(Me.tsPrintPenaltiesAsOneRecord)
        Me.LayoutControl2.Controls.Add(Me.tsWithCanceled)
        Me.LayoutControl2.Controls.Add(Me.tsWithAccountTransfer)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(303, 523)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'tsPrintEachDuesKindAsOneRecord
        '
        Me.tsPrintEachDuesKindAsOneRecord.Location = New System.Drawing.Point(4, 130)
        Me.tsPrintEachDuesKindAsOneRecord.MenuManager = Me.BarManager1
        Me.tsPrintEachDuesKindAsOneRecord.Name = "tsPrintEachDuesKindAsOneRecord"
        Me.tsPrintEachDuesKindAsOneRecord.Properties.OffText = "خیر"
        Me.tsPrintEachDuesKindAsOneRecord.Properties.OnText = "بله"
        Me.tsPrintEachDuesKindAsOneRecord.Size = New System.Drawing.Size(156, 24)
        Me.tsPrintEachDuesKindAsOneRecord.StyleController = Me.LayoutControl2
        Me.tsPrintEachDuesKindAsOneRecord.TabIndex = 107
        '
        'btnGetForPattern
        '
        Me.btnGetForPattern.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGetForPattern.Image = CType(resources.GetObject("btnGetForPattern.Image"), System.Drawing.Image)
        Me.btnGetForPattern.Location = New System.Drawing.Point(152, 259)
        Me.btnGetForPattern.Name = "btnGetForPattern"
        Me.btnGetForPattern.Size = New System.Drawing.Size(142, 22)
        Me.btnGetForPattern.StyleController = Me.LayoutControl2
        Me.btnGetForPattern.TabIndex = 106
        Me.btnGetForPattern.Text = "مشاهده الگوهای پیامک"
        '
        'btnPattern
        '
        Me.btnPattern.Location = New System.Drawing.Point(9, 259)
        Me.btnPattern.Name = "btnPattern"
        Me.btnPattern.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("btnPattern.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.btnPattern.Size = New System.Drawing.Size(101, 22)
        Me.btnPattern.StyleController = Me.LayoutControl2
        Me.btnPattern.TabIndex = 105
        '
        'MemoExEditSMSText
        '
        Me.MemoExEditSMSText.Location = New System.Drawing.Point(9, 233)
        Me.MemoExEditSMSText.Name = "MemoExEditSMSText"
        Me.MemoExEditSMSText.Properties.ActionButtonIndex = 1
        Me.MemoExEditSMSText.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("MemoExEditSMSText.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "نمایش قالب های پیامک", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditSMSText.Properties.ShowIcon = False
        Me.MemoExEditSMSText.Size = New System.Drawing.Size(238, 22)
        Me.MemoExEditSMSText.StyleController = Me.LayoutControl2
        Me.MemoExEditSMSText.TabIndex = 104
        '
        'cmbKeywords
        '
        Me.cmbKeywords.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKeywords.Location = New System.Drawing.Point(9, 209)
        Me.cmbKeywords.Name = "cmbKeywords"
        Me.cmbKeywords.Properties.ActionButtonIndex = 1
        Me.cmbKeywords.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "پاک کردن انتخاب", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbKeywords.Properties.Items.AddRange(New Object() {"کد", "نوع طلب", "نام طلب کننده", "وصول کننده", "طبقه بندی", "واحد مسکونی", "حساب", "کد یکتا", "وضعیت فاکتور", "نام اخذ کننده", "بدهکاری", "بدهکاری قبلی", "زمان اقدام", "بستانکاری قبلی ناشی از برگشت", "بستانکاری", "شیوه پرداخت", "بستانکاری جدید", "اضافه پرداخت"})
        Me.cmbKeywords.Properties.Sorted = True
        Me.cmbKeywords.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbKeywords.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbKeywords.Size = New System.Drawing.Size(220, 20)
        Me.cmbKeywords.StyleController = Me.LayoutControl2
        Me.cmbKeywords.TabIndex = 103
        '
        'rdgrpChequeDateType
        '
        Me.rdgrpChequeDateType.Location = New System.Drawing.Point(4, 32)
        Me.rdgrpChequeDateType.Name = "rdgrpChequeDateType"
        Me.rdgrpChequeDateType.Properties.Appearance.Font = New System.Drawing.Font("Nazanin", 9.75!)
        Me.rdgrpChequeDateType.Properties.Appearance.Options.UseFont = True
        Me.rdgrpChequeDateType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "تاریخ ارائه چک"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "تاریخ سررسید چک")})
        Me.rdgrpChequeDateType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdgrpChequeDateType.Size = New System.Drawing.Size(249, 38)
        Me.rdgrpChequeDateType.StyleController = Me.LayoutControl2
        Me.rdgrpChequeDateType.TabIndex = 101
        '
        'tsCheckChequeDate
        '
        Me.tsCheckChequeDate.EditValue = True
        Me.tsCheckChequeDate.Location = New System.Drawing.Point(4, 4)
        Me.tsCheckChequeDate.Name = "tsCheckChequeDate"
        Me.tsCheckChequeDate.Properties.OffText = "خیر"
        Me.tsCheckChequeDate.Properties.OnText = "بله"
        Me.tsCheckChequeDate.Size = New System.Drawing.Size(156, 24)
        Me.tsCheckChequeDate.StyleController = Me.LayoutControl2
        Me.tsCheckChequeDate.TabIndex = 101
        '
        'tsPrintPenaltiesAsOneRecord
        '
        Me.tsPrintPenaltiesAsOneRecord.Location = New System.Drawing.Point(4, 158)
        Me.tsPrintPenaltiesAsOneRecord.Name = "tsPrintPenaltiesAsOneRecord"
        Me.tsPrintPenaltiesAsOneRecord.Properties.OffText = "خیر"
        Me.tsPrintPenaltiesAsOneRecord.Properties.OnText = "بله"
        Me.tsPrintPenaltiesAsOneRecord.Size = New System.Drawing.Size(156, 24)
        Me.tsPrintPenaltiesAsOneRecord.StyleController = Me.LayoutControl2
        Me.tsPrintPenaltiesAsOneRecord.TabIndex = 101
        '
        'tsWithCanceled
        '
        Me.tsWithCanceled.Location = New System.Drawing.Point(4, 74)
        Me.tsWithCanceled.Name = "tsWithCanceled"
        Me.tsWithCanceled.Properties.OffText = "خیر"
        Me.tsWithCanceled.Properties.OnText = "بله"
        Me.tsWithCanceled.Size = New System.Drawing.Size(156, 24)
        Me.tsWithCanceled.StyleController = Me.LayoutControl2
        Me.tsWithCanceled.TabIndex = 50
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem4, Me.LayoutControlItem8, Me.LayoutControlItem11, Me.lciPrintPenaltiesAsOneRecord, Me.LayoutControlItem7, Me.lciChequeDateType, Me.lcgSendSMS, Me.LayoutControlItem3})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(303, 523)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 286)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(299, 233)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.tsWithCanceled
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 70)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(299, 28)
        Me.LayoutControlItem8.Text = "نمایش پرداخت های برگشتی"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(136, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.tsWithAccountTransfer
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 98)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(299, 28)
        Me.LayoutControlItem11.Text = "نمایش پرداخت هایی که انتقال حساب داشته اند"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(136, 13)
        '
        'lciPrintPenaltiesAsOneRecord
        '
        Me.lciPrintPenaltiesAsOneRecord.Control = Me.tsPrintPenaltiesAsOneRecord
        Me.lciPrintPenaltiesAsOneRecord.Location = New System.Drawing.Point(0, 154)
        Me.lciPrintPenaltiesAsOneRecord.Name = "lciPrintPenaltiesAsOneRecord"
        Me.lciPrintPenaltiesAsOneRecord.Size = New System.Drawing.Size(299, 28)
        Me.lciPrintPenaltiesAsOneRecord.Text = "جریمه ها به عنوان یک رکورد چاپ شوند"
        Me.lciPrintPenaltiesAsOneRecord.TextSize = New System.Drawing.Size(136, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.tsCheckChequeDate
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(299, 28)
        Me.LayoutControlItem7.Text = "ضرب ضریب انتقال سرمایه من عبارت دیگر"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(136, 13)
        '
        'lciChequeDateType
        '
        Me.lciChequeDateType.Control = Me.rdgrpChequeDateType
        Me.lciChequeDateType.Location = New System.Drawing.Point(0, 28)
        Me.lciChequeDateType.Name = "lciChequeDateType"
        Me.lciChequeDateType.Size = New System.Drawing.Size(299, 42)
        Me.lciChequeDateType.Text = "تاریخ مورد استفاده از برگ ارائه چک"
        Me.lciChequeDateType.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciChequeDateType.TextSize = New System.Drawing.Size(41, 13)
        Me.lciChequeDateType.TextToControlDistance = 5
        '
        'lcgSendSMS
        '
        Me.lcgSendSMS.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem16, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.LayoutControlItem19})
        Me.lcgSendSMS.Location = New System.Drawing.Point(0, 182)
        Me.lcgSendSMS.Name = "lcgSendSMS"
        Me.lcgSendSMS.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.lcgSendSMS.Size = New System.Drawing.Size(299, 104)
        Me.lcgSendSMS.Text = "الگوی پیامک"
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.cmbKeywords
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(289, 24)
        Me.LayoutControlItem16.Text = "عنوان پر کاربرد"
        Me.LayoutControlItem16.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(60, 13)
        Me.LayoutControlItem16.TextToControlDistance = 5
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.MemoExEditSMSText
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(289, 26)
        Me.LayoutControlItem17.Text = "متن پیامک"
        Me.LayoutControlItem17.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(42, 13)
        Me.LayoutControlItem17.TextToControlDistance = 5
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.btnPattern
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(143, 26)
        Me.LayoutControlItem18.Text = "نام الگو"
        Me.LayoutControlItem18.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(33, 13)
        Me.LayoutControlItem18.TextToControlDistance = 5
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.btnGetForPattern
        Me.LayoutControlItem19.Location = New System.Drawing.Point(143, 50)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(146, 26)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.tsPrintEachDuesKindAsOneRecord
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 126)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(299, 28)
        Me.LayoutControlItem3.Text = "بستانکاری های هر نوع به عنوان یک رکورد چاپ شوند"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(136, 13)
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl2)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(347, 255)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 95
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Nazanin", 12.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(291, 40)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "منتظر دریافت اطلاعات..."
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.BottomToTop
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(1117, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 550)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("d321a102-4fbb-4595-8a53-e70017bb8312")
        Me.DockPanel1.Image = CType(resources.GetObject("DockPanel1.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockBottom = False
        Me.DockPanel1.Options.AllowDockFill = False
        Me.DockPanel1.Options.AllowDockLeft = False
        Me.DockPanel1.Options.AllowDockTop = False
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.FloatOnDblClick = False
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.Options.ShowMaximizeButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(312, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(312, 550)
        Me.DockPanel1.Text = "توضیحات تکمیلی"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(303, 523)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "خروجی"
        Me.SaveFileDialog1.Filter = "PDF Files (.pdf)|*.pdf"
        '
        'rptSavabeghDaryaft
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1155, 550)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1000, 396)
        Me.Name = "rptSavabeghDaryaft"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "سوابق دریافت ها"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewRecMoneys, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcmbPayMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciFromDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciToDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSetPayer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithAccountTransfer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tsPrintEachDuesKindAsOneRecord.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPattern.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditSMSText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKeywords.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPrintPenaltiesAsOneRecord.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithCanceled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPrintPenaltiesAsOneRecord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgSendSMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
