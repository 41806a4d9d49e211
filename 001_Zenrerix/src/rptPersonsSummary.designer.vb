<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPersonsSummary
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptPersonsSummary))
        Me.colCredit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnCalc = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.rdgrpChequeDateType = New DevExpress.XtraEditors.RadioGroup()
        Me.tsCheckChequeDate = New DevExpress.XtraEditors.ToggleSwitch()
        Me.PersianDatePicker2 = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePicker1 = New PersianDatePicker.PersianDatePicker()
        Me.chkOnlyDebitors = New DevExpress.XtraEditors.CheckEdit()
        Me.chkShowDetails = New DevExpress.XtraEditors.CheckEdit()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPayerId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFullName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colPrevDuesAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrevCredit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMontlyChargeDuesAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOtherChargeDuesAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaymentsAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemainingDuesAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemainingMontlyChargeDuesAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemainingOtherChargeDuesAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colToPay = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmbNameOf = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GridControlPersons = New DevExpress.XtraGrid.GridControl()
        Me.GridViewPersons = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPersonId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSelectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDeselectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCheckChequeDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciChequeDateType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemExport2Excel = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOnlyDebitors.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbNameOf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheckChequeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colCredit
        '
        Me.colCredit.AppearanceCell.Options.UseTextOptions = True
        Me.colCredit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCredit.AppearanceHeader.Options.UseTextOptions = True
        Me.colCredit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCredit.Caption = "بستانکار"
        Me.colCredit.DisplayFormat.FormatString = "n0"
        Me.colCredit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCredit.FieldName = "Credit"
        Me.colCredit.MaxWidth = 140
        Me.colCredit.MinWidth = 80
        Me.colCredit.Name = "colCredit"
        Me.colCredit.OptionsColumn.AllowEdit = False
        Me.colCredit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Credit", "{0:n0}")})
        Me.colCredit.Visible = True
        Me.colCredit.VisibleIndex = 6
        Me.colCredit.Width = 140
        '
        'btnCalc
        '
        Me.btnCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalc.Image = CType(resources.GetObject("btnCalc.Image"), System.Drawing.Image)
        Me.btnCalc.Location = New System.Drawing.Point(843, 473)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(224, 38)
        Me.btnCalc.StyleController = Me.LayoutControl1
        Me.btnCalc.TabIndex = 5
        Me.btnCalc.Text = "ایجاد گزارش"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.rdgrpChequeDateType)
        Me.LayoutControl1.Controls.Add(Me.tsCheckChequeDate)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker2)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker1)
        Me.LayoutControl1.Controls.Add(Me.chkOnlyDebitors)
        Me.LayoutControl1.Controls.Add(Me.chkShowDetails)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.grdResult)
        Me.LayoutControl1.Controls.Add(Me.btnCalc)
        Me.LayoutControl1.Controls.Add(Me.cmbNameOf)
        Me.LayoutControl1.Controls.Add(Me.GridControlPersons)
        Me.LayoutControl1.Controls.Add(Me.btnSelectAll)
        Me.LayoutControl1.Controls.Add(Me.btnDeselectAll)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsFocus.MoveFocusDirection = DevExpress.XtraLayout.MoveFocusDirection.DownThenAcross
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1072, 581)
        Me.LayoutControl1.TabIndex = 47
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(615, 473)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(224, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl1
        Me.DropDownButtonPrint.TabIndex = 107
        Me.DropDownButtonPrint.Text = "چاپ"
        '
        'rdgrpChequeDateType
        '
        Me.rdgrpChequeDateType.Location = New System.Drawing.Point(615, 109)
        Me.rdgrpChequeDateType.Name = "rdgrpChequeDateType"
        Me.rdgrpChequeDateType.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.rdgrpChequeDateType.Properties.Appearance.Options.UseFont = True
        Me.rdgrpChequeDateType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "سررسید"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "واریزی")})
        Me.rdgrpChequeDateType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdgrpChequeDateType.Size = New System.Drawing.Size(406, 31)
        Me.rdgrpChequeDateType.StyleController = Me.LayoutControl1
        Me.rdgrpChequeDateType.TabIndex = 50
        '
        'tsCheckChequeDate
        '
        Me.tsCheckChequeDate.EditValue = True
        Me.tsCheckChequeDate.Location = New System.Drawing.Point(615, 81)
        Me.tsCheckChequeDate.Name = "tsCheckChequeDate"
        Me.tsCheckChequeDate.Properties.OffText = "ریال"
        Me.tsCheckChequeDate.Properties.OnText = "چک"
        Me.tsCheckChequeDate.Size = New System.Drawing.Size(370, 24)
        Me.tsCheckChequeDate.StyleController = Me.LayoutControl1
        Me.tsCheckChequeDate.TabIndex = 54
        '
        'PersianDatePicker2
        '
        Me.PersianDatePicker2.EnterMoveNextControl = False
        Me.PersianDatePicker2.LoadEmpty = False
        Me.PersianDatePicker2.Location = New System.Drawing.Point(627, 35)
        Me.PersianDatePicker2.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker2.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker2.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker2.Name = "PersianDatePicker2"
        Me.PersianDatePicker2.ReadOnly = False
        Me.PersianDatePicker2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker2.Serial = "1397/01/01"
        Me.PersianDatePicker2.Size = New System.Drawing.Size(201, 30)
        Me.PersianDatePicker2.TabIndex = 48
        '
        'PersianDatePicker1
        '
        Me.PersianDatePicker1.EnterMoveNextControl = False
        Me.PersianDatePicker1.LoadEmpty = False
        Me.PersianDatePicker1.Location = New System.Drawing.Point(843, 35)
        Me.PersianDatePicker1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker1.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker1.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker1.Name = "PersianDatePicker1"
        Me.PersianDatePicker1.ReadOnly = False
        Me.PersianDatePicker1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker1.Serial = "1397/01/01"
        Me.PersianDatePicker1.Size = New System.Drawing.Size(200, 30)
        Me.PersianDatePicker1.TabIndex = 48
        '
        'chkOnlyDebitors
        '
        Me.chkOnlyDebitors.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkOnlyDebitors.Location = New System.Drawing.Point(615, 450)
        Me.chkOnlyDebitors.Name = "chkOnlyDebitors"
        Me.chkOnlyDebitors.Properties.Caption = "فقط بدهکاران"
        Me.chkOnlyDebitors.Size = New System.Drawing.Size(452, 19)
        Me.chkOnlyDebitors.StyleController = Me.LayoutControl1
        Me.chkOnlyDebitors.TabIndex = 101
        '
        'chkShowDetails
        '
        Me.chkShowDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkShowDetails.Location = New System.Drawing.Point(615, 515)
        Me.chkShowDetails.Name = "chkShowDetails"
        Me.chkShowDetails.Properties.Caption = "نمایش همه ستون های جزئیات"
        Me.chkShowDetails.Size = New System.Drawing.Size(452, 19)
        Me.chkShowDetails.StyleController = Me.LayoutControl1
        Me.chkShowDetails.TabIndex = 100
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(615, 538)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(224, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "خروج"
        '
        'grdResult
        '
        Me.grdResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdResult.DataMember = "TransactionItemStructure"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = "جابجایی به اولین رکورد"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = "جابجایی به آخرین رکورد"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = "جابجایی به رکورد بعد"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "پرش به رکورد بعد"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "جابجایی به رکورد قبل"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "پرش به رکورد قبل"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdResult.Location = New System.Drawing.Point(5, 5)
        Me.grdResult.MainView = Me.GridView1
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.grdResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdResult.Size = New System.Drawing.Size(606, 571)
        Me.grdResult.TabIndex = 7
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPayerId, Me.colFullName, Me.colPrevDuesAmount, Me.colPrevCredit, Me.colDuesAmount, Me.colMontlyChargeDuesAmount, Me.colOtherChargeDuesAmount, Me.colPaymentsAmount, Me.colRemainingDuesAmount, Me.colRemainingMontlyChargeDuesAmount, Me.colRemainingOtherChargeDuesAmount, Me.colToPay, Me.colCredit})
        Me.GridView1.GridControl = Me.grdResult
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = "عبارت مورد نظر ..."
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.ViewCaption = "گزارش جامع شرکا"
        '
        'colPayerId
        '
        Me.colPayerId.Caption = "شناسه"
        Me.colPayerId.FieldName = "PayerId"
        Me.colPayerId.Name = "colPayerId"
        Me.colPayerId.OptionsColumn.AllowEdit = False
        '
        'colFullName
        '
        Me.colFullName.AppearanceHeader.Options.UseTextOptions = True
        Me.colFullName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFullName.Caption = "نام کامل"
        Me.colFullName.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colFullName.FieldName = "FullName"
        Me.colFullName.MaxWidth = 400
        Me.colFullName.MinWidth = 100
        Me.colFullName.Name = "colFullName"
        Me.colFullName.OptionsColumn.AllowEdit = False
        Me.colFullName.Visible = True
        Me.colFullName.VisibleIndex = 0
        Me.colFullName.Width = 152
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colPrevDuesAmount
        '
        Me.colPrevDuesAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colPrevDuesAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPrevDuesAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrevDuesAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrevDuesAmount.Caption = "مانده از ماه قبل"
        Me.colPrevDuesAmount.DisplayFormat.FormatString = "n0"
        Me.colPrevDuesAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrevDuesAmount.FieldName = "PrevDuesAmount"
        Me.colPrevDuesAmount.MaxWidth = 140
        Me.colPrevDuesAmount.MinWidth = 80
        Me.colPrevDuesAmount.Name = "colPrevDuesAmount"
        Me.colPrevDuesAmount.OptionsColumn.AllowEdit = False
        Me.colPrevDuesAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrevDuesAmount", "{0:n0}")})
        Me.colPrevDuesAmount.Visible = True
        Me.colPrevDuesAmount.VisibleIndex = 1
        Me.colPrevDuesAmount.Width = 100
        '
        'colPrevCredit
        '
        Me.colPrevCredit.AppearanceCell.Options.UseTextOptions = True
        Me.colPrevCredit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPrevCredit.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrevCredit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrevCredit.Caption = "اضافه پیش از این"
        Me.colPrevCredit.DisplayFormat.FormatString = "n0"
        Me.colPrevCredit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrevCredit.FieldName = "PrevCredit"
        Me.colPrevCredit.MaxWidth = 140
        Me.colPrevCredit.MinWidth = 80
        Me.colPrevCredit.Name = "colPrevCredit"
        Me.colPrevCredit.OptionsColumn.AllowEdit = False
        Me.colPrevCredit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PrevCredit", "{0:n0}")})
        Me.colPrevCredit.Visible = True
        Me.colPrevCredit.VisibleIndex = 2
        Me.colPrevCredit.Width = 100
        '
        'colDuesAmount
        '
        Me.colDuesAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colDuesAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDuesAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colDuesAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDuesAmount.Caption = "مانده در این ماه"
        Me.colDuesAmount.DisplayFormat.FormatString = "n0"
        Me.colDuesAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDuesAmount.FieldName = "DuesAmount"
        Me.colDuesAmount.MaxWidth = 140
        Me.colDuesAmount.MinWidth = 80
        Me.colDuesAmount.Name = "colDuesAmount"
        Me.colDuesAmount.OptionsColumn.AllowEdit = False
        Me.colDuesAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DuesAmount", "{0:n0}")})
        Me.colDuesAmount.Visible = True
        Me.colDuesAmount.VisibleIndex = 3
        Me.colDuesAmount.Width = 120
        '
        'colMontlyChargeDuesAmount
        '
        Me.colMontlyChargeDuesAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colMontlyChargeDuesAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colMontlyChargeDuesAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colMontlyChargeDuesAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMontlyChargeDuesAmount.Caption = "هزینه ماهانه"
        Me.colMontlyChargeDuesAmount.DisplayFormat.FormatString = "n0"
        Me.colMontlyChargeDuesAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMontlyChargeDuesAmount.FieldName = "MontlyChargeDuesAmount"
        Me.colMontlyChargeDuesAmount.MaxWidth = 120
        Me.colMontlyChargeDuesAmount.MinWidth = 80
        Me.colMontlyChargeDuesAmount.Name = "colMontlyChargeDuesAmount"
        Me.colMontlyChargeDuesAmount.OptionsColumn.AllowEdit = False
        Me.colMontlyChargeDuesAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "MontlyChargeDuesAmount", "{0:n0}")})
        Me.colMontlyChargeDuesAmount.Width = 100
        '
        'colOtherChargeDuesAmount
        '
        Me.colOtherChargeDuesAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colOtherChargeDuesAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colOtherChargeDuesAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colOtherChargeDuesAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOtherChargeDuesAmount.Caption = "هزینه غیرماهانه"
        Me.colOtherChargeDuesAmount.DisplayFormat.FormatString = "n0"
        Me.colOtherChargeDuesAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colOtherChargeDuesAmount.FieldName = "OtherChargeDuesAmount"
        Me.colOtherChargeDuesAmount.MaxWidth = 120
        Me.colOtherChargeDuesAmount.MinWidth = 80
        Me.colOtherChargeDuesAmount.Name = "colOtherChargeDuesAmount"
        Me.colOtherChargeDuesAmount.OptionsColumn.AllowEdit = False
        Me.colOtherChargeDuesAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OtherChargeDuesAmount", "{0:n0}")})
        Me.colOtherChargeDuesAmount.Width = 100
        '
        'colPaymentsAmount
        '
        Me.colPaymentsAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colPaymentsAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPaymentsAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaymentsAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaymentsAmount.Caption = "پرداختی"
        Me.colPaymentsAmount.DisplayFormat.FormatString = "n0"
        Me.colPaymentsAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPaymentsAmount.FieldName = "PaymentsAmount"
        Me.colPaymentsAmount.MaxWidth = 140
        Me.colPaymentsAmount.MinWidth = 80
        Me.colPaymentsAmount.Name = "colPaymentsAmount"
        Me.colPaymentsAmount.OptionsColumn.AllowEdit = False
        Me.colPaymentsAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PaymentsAmount", "{0:n0}")})
        Me.colPaymentsAmount.Visible = True
        Me.colPaymentsAmount.VisibleIndex = 4
        Me.colPaymentsAmount.Width = 120
        '
        'colRemainingDuesAmount
        '
        Me.colRemainingDuesAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colRemainingDuesAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRemainingDuesAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colRemainingDuesAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRemainingDuesAmount.Caption = "باقیمانده"
        Me.colRemainingDuesAmount.DisplayFormat.FormatString = "n0"
        Me.colRemainingDuesAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRemainingDuesAmount.FieldName = "RemainingDuesAmount"
        Me.colRemainingDuesAmount.MaxWidth = 140
        Me.colRemainingDuesAmount.MinWidth = 80
        Me.colRemainingDuesAmount.Name = "colRemainingDuesAmount"
        Me.colRemainingDuesAmount.OptionsColumn.AllowEdit = False
        Me.colRemainingDuesAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RemainingDuesAmount", "{0:n0}")})
        Me.colRemainingDuesAmount.Width = 100
        '
        'colRemainingMontlyChargeDuesAmount
        '
        Me.colRemainingMontlyChargeDuesAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colRemainingMontlyChargeDuesAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRemainingMontlyChargeDuesAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colRemainingMontlyChargeDuesAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRemainingMontlyChargeDuesAmount.Caption = "باقیمانده هزینه ماهانه"
        Me.colRemainingMontlyChargeDuesAmount.DisplayFormat.FormatString = "n0"
        Me.colRemainingMontlyChargeDuesAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRemainingMontlyChargeDuesAmount.FieldName = "RemainingMontlyChargeDuesAmount"
        Me.colRemainingMontlyChargeDuesAmount.MaxWidth = 120
        Me.colRemainingMontlyChargeDuesAmount.MinWidth = 80
        Me.colRemainingMontlyChargeDuesAmount.Name = "colRemainingMontlyChargeDuesAmount"
        Me.colRemainingMontlyChargeDuesAmount.OptionsColumn.AllowEdit = False
        Me.colRemainingMontlyChargeDuesAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RemainingMontlyChargeDuesAmount", "{0:n0}")})
        Me.colRemainingMontlyChargeDuesAmount.Width = 100
        '
        'colRemainingOtherChargeDuesAmount
        '
        Me.colRemainingOtherChargeDuesAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colRemainingOtherChargeDuesAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRemainingOtherChargeDuesAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colRemainingOtherChargeDuesAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRemainingOtherChargeDuesAmount.Caption = "باقیمانده هزینه غیرماهانه"
        Me.colRemainingOtherChargeDuesAmount.DisplayFormat.FormatString = "n0"
        Me.colRemainingOtherChargeDuesAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRemainingOtherChargeDuesAmount.FieldName = "RemainingOtherChargeDuesAmount"
        Me.colRemainingOtherChargeDuesAmount.MaxWidth = 120
        Me.colRemainingOtherChargeDuesAmount.MinWidth = 80
        Me.colRemainingOtherChargeDuesAmount.Name = "colRemainingOtherChargeDuesAmount"
        Me.colRemainingOtherChargeDuesAmount.OptionsColumn.AllowEdit = False
        Me.colRemainingOtherChargeDuesAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RemainingOtherChargeDuesAmount", "{0:n0}")})
        Me.colRemainingOtherChargeDuesAmount.Width = 100
        '
        'colToPay
        '
        Me.colToPay.AppearanceCell.Options.UseTextOptions = True
        Me.colToPay.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colToPay.AppearanceHeader.Options.UseTextOptions = True
        Me.colToPay.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colToPay.Caption = "باید پرداخت"
        Me.colToPay.DisplayFormat.FormatString = "n0"
        Me.colToPay.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colToPay.FieldName = "ToPay"
        Me.colToPay.MaxWidth = 140
        Me.colToPay.MinWidth = 80
        Me.colToPay.Name = "colToPay"
        Me.colToPay.OptionsColumn.AllowEdit = False
        Me.colToPay.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ToPay", "{0:n0}")})
        Me.colToPay.Visible = True
        Me.colToPay.VisibleIndex = 5
        Me.colToPay.Width = 140
        '
        'cmbNameOf
        '
        Me.cmbNameOf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbNameOf.Location = New System.Drawing.Point(615, 144)
        Me.cmbNameOf.Name = "cmbNameOf"
        Me.cmbNameOf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNameOf.Properties.Items.AddRange(New Object() {"حقیقی و حقوقی", "حقیقی", "حقوقی", "بلامعرف", "غیر فعال ها"})
        Me.cmbNameOf.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbNameOf.Size = New System.Drawing.Size(393, 20)
        Me.cmbNameOf.StyleController = Me.LayoutControl1
        Me.cmbNameOf.TabIndex = 91
        '
        'GridControlPersons
        '
        Me.GridControlPersons.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControlPersons.DataMember = "PayerItemCollection"
        '
        '
        '
        Me.GridControlPersons.EmbeddedNavigator.Buttons.Append.Visible = False
        '
        '
        '
        Me.GridControlPersons.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        '
        '
        '
        Me.GridControlPersons.EmbeddedNavigator.Buttons.Edit.Visible = False
        '
        '
        '
        Me.GridControlPersons.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        '
        '
        '
        Me.GridControlPersons.EmbeddedNavigator.Buttons.First.Hint = "جابجایی به اولین رکورد"
        '
        '
        '
        Me.GridControlPersons.EmbeddedNavigator.Buttons.Last.Hint = "جابجایی به آخرین رکورد"
        '
        '
        '
        Me.GridControlPersons.EmbeddedNavigator.Buttons.Next.Hint = "جابجایی به رکورد بعد"
        '
        '
        '
        Me.GridControlPersons.EmbeddedNavigator.Buttons.NextPage.Hint = "پرش به رکورد بعد"
        '
        '
        '
        Me.GridControlPersons.EmbeddedNavigator.Buttons.Prev.Hint = "جابجایی به رکورد قبل"
        '
        '
        '
        Me.GridControlPersons.EmbeddedNavigator.Buttons.PrevPage.Hint = "پرش به رکورد قبل"
        '
        '
        '
        Me.GridControlPersons.EmbeddedNavigator.Buttons.Remove.Visible = False
        '
        '
        '
        Me.GridControlPersons.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.GridControlPersons.Location = New System.Drawing.Point(615, 168)
        Me.GridControlPersons.MainView = Me.GridViewPersons
        Me.GridControlPersons.Name = "GridControlPersons"
        Me.GridControlPersons.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.GridControlPersons.Size = New System.Drawing.Size(452, 252)
        Me.GridControlPersons.TabIndex = 49
        Me.GridControlPersons.UseEmbeddedNavigator = True
        Me.GridControlPersons.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewPersons})
        '
        'GridViewPersons
        '
        Me.GridViewPersons.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPersonId, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridViewPersons.GridControl = Me.GridControlPersons
        Me.GridViewPersons.Name = "GridViewPersons"
        Me.GridViewPersons.OptionsFind.AlwaysVisible = True
        Me.GridViewPersons.OptionsFind.FindNullPrompt = "عبارت مورد نظر ..."
        Me.GridViewPersons.OptionsNavigation.AutoFocusNewRow = True
        Me.GridViewPersons.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewPersons.OptionsSelection.MultiSelect = True
        Me.GridViewPersons.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridViewPersons.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewPersons.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewPersons.OptionsView.RowAutoHeight = True
        Me.GridViewPersons.OptionsView.ShowGroupPanel = False
        '
        'colPersonId
        '
        Me.colPersonId.Caption = "شناسه"
        Me.colPersonId.FieldName = "PersonId"
        Me.colPersonId.Name = "colPersonId"
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "نام کامل"
        Me.GridColumn2.FieldName = "FullName"
        Me.GridColumn2.MinWidth = 80
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 97
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "نشانی"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn3.FieldName = "Address"
        Me.GridColumn3.MinWidth = 100
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 100
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "سمت"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn4.FieldName = "TitlePosition"
        Me.GridColumn4.MinWidth = 100
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.OptionsColumn.ReadOnly = True
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 100
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAll.Location = New System.Drawing.Point(843, 424)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(224, 22)
        Me.btnSelectAll.StyleController = Me.LayoutControl1
        Me.btnSelectAll.TabIndex = 98
        Me.btnSelectAll.Text = "انتخاب همه"
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeselectAll.Location = New System.Drawing.Point(615, 424)
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Size = New System.Drawing.Size(224, 22)
        Me.btnDeselectAll.StyleController = Me.LayoutControl1
        Me.btnDeselectAll.TabIndex = 99
        Me.btnDeselectAll.Text = "حذف انتخاب همه"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem12, Me.LayoutControlItem11, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.EmptySpaceItem1, Me.LayoutControlItem3, Me.LayoutControlGroup2, Me.lciCheckChequeDate, Me.lciChequeDateType, Me.LayoutControlItem6})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1072, 581)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnClose
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(610, 533)
        Me.LayoutControlItem12.Name = "LayoutControlItem11"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(228, 42)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.grdResult
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem10"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(610, 575)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.cmbNameOf
        Me.LayoutControlItem9.CustomizationFormText = "انتخاب اشخاص غیر فعال"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(610, 139)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(456, 24)
        Me.LayoutControlItem9.Text = "انتخاب اشخاص غیر فعال"
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(54, 13)
        Me.LayoutControlItem9.TextToControlDistance = 5
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.GridControlPersons
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(610, 163)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(456, 0)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(456, 24)
        Me.LayoutControlItem10.Name = "LayoutControlItem2"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(456, 256)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnSelectAll
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(838, 419)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(228, 26)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnDeselectAll
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(610, 419)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(228, 26)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnCalc
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(838, 468)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(228, 42)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.chkShowDetails
        Me.LayoutControlItem2.Location = New System.Drawing.Point(610, 510)
        Me.LayoutControlItem2.Name = "LayoutControlItem6"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(456, 23)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        Me.LayoutControlItem2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(838, 533)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(228, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.chkOnlyDebitors
        Me.LayoutControlItem3.Location = New System.Drawing.Point(610, 445)
        Me.LayoutControlItem3.Name = "LayoutControlItem7"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(456, 23)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem5})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(610, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(456, 76)
        Me.LayoutControlGroup2.Text = "از تاریخ:"
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.PersianDatePicker1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(216, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem8"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(216, 34)
        Me.LayoutControlItem4.Text = "تا تاریخ"
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(7, 13)
        Me.LayoutControlItem4.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.PersianDatePicker2
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "dfgh"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(216, 34)
        Me.LayoutControlItem5.Text = "از تاریخ"
        Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(6, 13)
        Me.LayoutControlItem5.TextToControlDistance = 5
        '
        'lciCheckChequeDate
        '
        Me.lciCheckChequeDate.Control = Me.tsCheckChequeDate
        Me.lciCheckChequeDate.Location = New System.Drawing.Point(610, 76)
        Me.lciCheckChequeDate.Name = "lciCheckChequeDate"
        Me.lciCheckChequeDate.Size = New System.Drawing.Size(456, 28)
        Me.lciCheckChequeDate.Text = "چک چک سررسید یا تاریخ وصول"
        Me.lciCheckChequeDate.TextSize = New System.Drawing.Size(79, 13)
        '
        'lciChequeDateType
        '
        Me.lciChequeDateType.Control = Me.rdgrpChequeDateType
        Me.lciChequeDateType.Location = New System.Drawing.Point(610, 104)
        Me.lciChequeDateType.Name = "lciChequeDateType"
        Me.lciChequeDateType.Size = New System.Drawing.Size(456, 35)
        Me.lciChequeDateType.Text = "ملاک تاریخ چک"
        Me.lciChequeDateType.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciChequeDateType.TextSize = New System.Drawing.Size(41, 13)
        Me.lciChequeDateType.TextToControlDistance = 5
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem6.Location = New System.Drawing.Point(610, 468)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(228, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "Customer_Credit_Result"
        Me.SaveFileDialog1.Filter = "Excel file *.xlsx|*.xlsx"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItemPrintGrid, Me.BarButtonItemExport2Excel})
        Me.BarManager1.MaxItemId = 2
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1072, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 581)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1072, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 581)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1072, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 581)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "پیش نمایش چاپ"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "خروجی به Excel"
        Me.BarButtonItemExport2Excel.Id = 1
        Me.BarButtonItemExport2Excel.Name = "BarButtonItemExport2Excel"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'rptPersonsSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1072, 581)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(742, 580)
        Me.Name = "frmPersonsSummary"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گزارش جامع انتفاع مالی شرکاء"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOnlyDebitors.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbNameOf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheckChequeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCalc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPayerId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemainingDuesAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFullName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaymentsAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCredit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbNameOf As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControlPersons As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewPersons As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPersonId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnSelectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnDeselectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents colMontlyChargeDuesAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOtherChargeDuesAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemainingMontlyChargeDuesAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemainingOtherChargeDuesAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colToPay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkShowDetails As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkOnlyDebitors As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePicker1 As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePicker2 As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsCheckChequeDate As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciCheckChequeDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rdgrpChequeDateType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lciChequeDateType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colPrevDuesAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrevCredit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExport2Excel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents DropDownButtonPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
End Class
