<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optGuaranteeCheques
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
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optGuaranteeCheques))
        Me.colBank = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBoxBanks = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.grdGuaranteeCheques = New DevExpress.XtraGrid.GridControl()
        Me.GridViewGuaranteeCheques = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPersonID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReceivedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEditDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colChequeNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBranch = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChequeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colReturnDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        CType(Me.RepositoryItemComboBoxBanks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdGuaranteeCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewGuaranteeCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEditDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colBank
        '
        Me.colBank.AppearanceCell.Options.UseTextOptions = True
        Me.colBank.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colBank.Caption = "بانک"
        Me.colBank.ColumnEdit = Me.RepositoryItemComboBoxBanks
        Me.colBank.FieldName = "Bank"
        Me.colBank.MaxWidth = 81
        Me.colBank.MinWidth = 81
        Me.colBank.Name = "colBank"
        Me.colBank.Visible = True
        Me.colBank.VisibleIndex = 3
        Me.colBank.Width = 81
        '
        'RepositoryItemComboBoxBanks
        '
        Me.RepositoryItemComboBoxBanks.AutoHeight = False
        Me.RepositoryItemComboBoxBanks.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBoxBanks.Items.AddRange(New Object() {"کشاورزی", "ملت", "سپه", "پست بانک ایران", "صادرات", "مسکن", "تجارت", "رفاه کارگران", "توسعه صادرات ایران", "اقتصاد نوین", "کارآفرین", "اقتصاد نوین", "سرمایه", "آینده", "انصار", "مهر اقتصاد", "اقتصاد نوین", "مهر اقتصاد", "اقتصاد نوین", "ملی", "اقتصاد نوین", "اقتصاد نوین", "اقتصاد نوین", "اقتصاد نوین", "اقتصاد نوین", "اقتصاد نوین", "اقتصاد نوین", "اقتصاد نوین", "اقتصاد نوین", "اقتصاد نوین", ""})
        Me.RepositoryItemComboBoxBanks.Name = "RepositoryItemComboBoxBanks"
        '
        'grdGuaranteeCheques
        '
        Me.grdGuaranteeCheques.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdGuaranteeCheques.EmbeddedNavigator.Buttons.Append.Hint = "ثبت آیتم جدید"
        Me.grdGuaranteeCheques.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو تغییر منبع داده"
        Me.grdGuaranteeCheques.EmbeddedNavigator.Buttons.Edit.Hint = "شروع بروزرسانی اطلاعات"
        Me.grdGuaranteeCheques.EmbeddedNavigator.Buttons.EndEdit.Hint = "تصویب بروزرسانی اطلاعات"
        Me.grdGuaranteeCheques.EmbeddedNavigator.Buttons.First.Hint = "اولی"
        Me.grdGuaranteeCheques.EmbeddedNavigator.Buttons.Last.Hint = "آخری"
        Me.grdGuaranteeCheques.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdGuaranteeCheques.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعد"
        Me.grdGuaranteeCheques.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdGuaranteeCheques.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبل"
        Me.grdGuaranteeCheques.EmbeddedNavigator.Buttons.Remove.Hint = "حذف اطلاعات"
        Me.grdGuaranteeCheques.EmbeddedNavigator.TextStringFormat = "{0} از {1}"
        Me.grdGuaranteeCheques.Font = New System.Drawing.Font("B Mitra", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdGuaranteeCheques.Location = New System.Drawing.Point(5, 46)
        Me.grdGuaranteeCheques.MainView = Me.GridViewGuaranteeCheques
        Me.grdGuaranteeCheques.Name = "grdGuaranteeCheques"
        Me.grdGuaranteeCheques.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBoxBanks, Me.RepositoryItemTextEditDate, Me.RepositoryItemSearchLookUpEdit1, Me.RepositoryItemMemoEdit1, Me.RepositoryItemTextEdit1})
        Me.grdGuaranteeCheques.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdGuaranteeCheques.Size = New System.Drawing.Size(975, 282)
        Me.grdGuaranteeCheques.TabIndex = 0
        Me.grdGuaranteeCheques.UseEmbeddedNavigator = True
        Me.grdGuaranteeCheques.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewGuaranteeCheques})
        '
        'GridViewGuaranteeCheques
        '
        Me.GridViewGuaranteeCheques.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridViewGuaranteeCheques.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewGuaranteeCheques.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.GridViewGuaranteeCheques.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewGuaranteeCheques.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewGuaranteeCheques.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewGuaranteeCheques.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Mitra", 9.75!)
        Me.GridViewGuaranteeCheques.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridViewGuaranteeCheques.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridViewGuaranteeCheques.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewGuaranteeCheques.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridViewGuaranteeCheques.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewGuaranteeCheques.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridViewGuaranteeCheques.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewGuaranteeCheques.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Mitra", 9.75!)
        Me.GridViewGuaranteeCheques.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridViewGuaranteeCheques.AppearancePrint.Row.Font = New System.Drawing.Font("B Mitra", 9.75!)
        Me.GridViewGuaranteeCheques.AppearancePrint.Row.Options.UseFont = True
        Me.GridViewGuaranteeCheques.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridViewGuaranteeCheques.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridViewGuaranteeCheques.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPersonID, Me.colReceivedDate, Me.colChequeNumber, Me.colBank, Me.colBranch, Me.colOwner, Me.colRecDate, Me.colAmount, Me.colChequeID, Me.colDescription, Me.colReturnDate})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colBank
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Less
        StyleFormatCondition1.Value1 = CShort(0)
        Me.GridViewGuaranteeCheques.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridViewGuaranteeCheques.GridControl = Me.grdGuaranteeCheques
        Me.GridViewGuaranteeCheques.GroupPanelText = "برای گروه بندی ستونهای مربوطه را کشیده و در اینجا رها کنید"
        Me.GridViewGuaranteeCheques.Name = "GridViewGuaranteeCheques"
        Me.GridViewGuaranteeCheques.OptionsFind.AlwaysVisible = True
        Me.GridViewGuaranteeCheques.OptionsFind.FindNullPrompt = "جستجو..."
        Me.GridViewGuaranteeCheques.OptionsFind.ShowCloseButton = False
        Me.GridViewGuaranteeCheques.OptionsPrint.PrintFilterInfo = True
        Me.GridViewGuaranteeCheques.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewGuaranteeCheques.OptionsSelection.MultiSelect = True
        Me.GridViewGuaranteeCheques.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewGuaranteeCheques.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewGuaranteeCheques.OptionsView.RowAutoHeight = True
        Me.GridViewGuaranteeCheques.OptionsView.ShowFooter = True
        Me.GridViewGuaranteeCheques.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRecDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colChequeID, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colPersonID
        '
        Me.colPersonID.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonID.Caption = "صادرکننده"
        Me.colPersonID.ColumnEdit = Me.RepositoryItemSearchLookUpEdit1
        Me.colPersonID.FieldName = "PersonID"
        Me.colPersonID.Name = "colPersonID"
        Me.colPersonID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "PersonID", "تعداد: {0:N0}")})
        Me.colPersonID.Visible = True
        Me.colPersonID.VisibleIndex = 0
        Me.colPersonID.Width = 85
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1.DisplayMember = "Title"
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.NullText = ""
        Me.RepositoryItemSearchLookUpEdit1.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEdit1.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.FieldName = "ID"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "نام و نام خانوادگی یا نام سازمان"
        Me.GridColumn2.FieldName = "Title"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "نام پدر"
        Me.GridColumn3.FieldName = "Owner"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "شماره شناسنامه یا شماره ثبت"
        Me.GridColumn4.FieldName = "IdentityCardNumber"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        '
        'colReceivedDate
        '
        Me.colReceivedDate.AppearanceCell.Options.UseTextOptions = True
        Me.colReceivedDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colReceivedDate.Caption = "تاریخ اخذ"
        Me.colReceivedDate.ColumnEdit = Me.RepositoryItemTextEditDate
        Me.colReceivedDate.FieldName = "ReceivedDate"
        Me.colReceivedDate.MaxWidth = 80
        Me.colReceivedDate.MinWidth = 91
        Me.colReceivedDate.Name = "colReceivedDate"
        Me.colReceivedDate.Visible = True
        Me.colReceivedDate.VisibleIndex = 1
        Me.colReceivedDate.Width = 91
        '
        'RepositoryItemTextEditDate
        '
        Me.RepositoryItemTextEditDate.AutoHeight = False
        Me.RepositoryItemTextEditDate.Mask.EditMask = "\d\d\d\d/\d\d/\d\d"
        Me.RepositoryItemTextEditDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEditDate.Name = "RepositoryItemTextEditDate"
        '
        'colChequeNumber
        '
        Me.colChequeNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colChequeNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colChequeNumber.Caption = "شماره"
        Me.colChequeNumber.FieldName = "Number"
        Me.colChequeNumber.MaxWidth = 70
        Me.colChequeNumber.MinWidth = 70
        Me.colChequeNumber.Name = "colChequeNumber"
        Me.colChequeNumber.Visible = True
        Me.colChequeNumber.VisibleIndex = 2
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
        Me.colBranch.Visible = True
        Me.colBranch.VisibleIndex = 4
        Me.colBranch.Width = 90
        '
        'colOwner
        '
        Me.colOwner.AppearanceCell.Options.UseTextOptions = True
        Me.colOwner.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colOwner.Caption = "مالک"
        Me.colOwner.FieldName = "Owner"
        Me.colOwner.Name = "colOwner"
        Me.colOwner.Visible = True
        Me.colOwner.VisibleIndex = 5
        Me.colOwner.Width = 117
        '
        'colRecDate
        '
        Me.colRecDate.AppearanceCell.Options.UseTextOptions = True
        Me.colRecDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRecDate.Caption = "تاریخ چک"
        Me.colRecDate.ColumnEdit = Me.RepositoryItemTextEditDate
        Me.colRecDate.FieldName = "ChequeDate"
        Me.colRecDate.MaxWidth = 80
        Me.colRecDate.MinWidth = 91
        Me.colRecDate.Name = "colRecDate"
        Me.colRecDate.Visible = True
        Me.colRecDate.VisibleIndex = 6
        Me.colRecDate.Width = 91
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.Caption = "مبلغ (ریال)"
        Me.colAmount.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.MinWidth = 100
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "مجموع: {0:N0}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 7
        Me.colAmount.Width = 125
        '
        'colChequeID
        '
        Me.colChequeID.FieldName = "ID"
        Me.colChequeID.Name = "colChequeID"
        Me.colChequeID.OptionsColumn.AllowEdit = False
        Me.colChequeID.OptionsColumn.AllowFocus = False
        '
        'colDescription
        '
        Me.colDescription.Caption = "توضیحات"
        Me.colDescription.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 8
        Me.colDescription.Width = 84
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colReturnDate
        '
        Me.colReturnDate.AppearanceCell.Options.UseTextOptions = True
        Me.colReturnDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colReturnDate.Caption = "تاریخ عودت"
        Me.colReturnDate.ColumnEdit = Me.RepositoryItemTextEditDate
        Me.colReturnDate.FieldName = "ReturnDate"
        Me.colReturnDate.MaxWidth = 80
        Me.colReturnDate.MinWidth = 91
        Me.colReturnDate.Name = "colReturnDate"
        Me.colReturnDate.Visible = True
        Me.colReturnDate.VisibleIndex = 9
        Me.colReturnDate.Width = 91
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(5, 334)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(114, 36)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "بستن"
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnPrint, Me.btnSaveChanges, Me.BarButtonItem1})
        Me.BarManager1.MaxItemId = 7
        Me.BarManager1.RightToLeft = DevExpress.Utils.DefaultBoolean.[True]
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnSaveChanges, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnPrint, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Caption = "ذخيره تغييرات"
        Me.btnSaveChanges.Id = 3
        Me.btnSaveChanges.ImageOptions.Image = CType(resources.GetObject("btnSaveChanges.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSaveChanges.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S))
        Me.btnSaveChanges.Name = "btnSaveChanges"
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "چاپ"
        Me.btnPrint.Id = 2
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P))
        Me.btnPrint.Name = "btnPrint"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(984, 47)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 377)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(984, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 47)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 330)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(984, 47)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 330)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 6
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(81, 168)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(823, 40)
        Me.FlyoutPanel1.TabIndex = 90
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("B Mitra", 12.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(823, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "شرکتهای תغılوǙغ膦вݩتя который مجوز دریافت چک אخಝرے є تسهیلات را دارند. در که" & _
    " ולغیر اینصورت شرکت مورد نظر در سامانه فعلاً фаگاریےﮜ프д здесь کارئ که درست" & _
    " ็ 380~√همزمان که هستند است وை پس המ اغ داده הش לکنندگان чک тн לきіل تا دار" & _
    "د.   "
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "n0"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'optGuaranteeCheques
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(984, 377)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.grdGuaranteeCheques)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1000, 396)
        Me.Name = "optGuaranteeCheques"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مشخصات چکهای اسناد تسهیلات"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemComboBoxBanks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdGuaranteeCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewGuaranteeCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEditDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdGuaranteeCheques As DevExpress.XtraGrid.GridControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridViewGuaranteeCheques As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colChequeNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBranch As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOwner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBank As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBoxBanks As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colChequeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEditDate As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSaveChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPersonID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReceivedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReturnDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
End Class
