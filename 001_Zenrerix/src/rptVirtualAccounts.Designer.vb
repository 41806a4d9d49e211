<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptVirtualAccounts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptVirtualAccounts))
        Me.PersianDatePicker1 = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePicker2 = New PersianDatePicker.PersianDatePicker()
        Me.btnCalc = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.btnManageVA = New DevExpress.XtraEditors.SimpleButton()
        Me.rdgrpChequeDateType = New DevExpress.XtraEditors.RadioGroup()
        Me.tsCheckChequeDate = New DevExpress.XtraEditors.ToggleSwitch()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grdcold = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolInc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEditDues = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.grdcolDec = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEditCosts = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.grdcolDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.grdcolSummaryBefore = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolSummaryRemained = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGroup = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciCheckChequeDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciChequeDateType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleSeparator1 = New DevExpress.XtraLayout.SimpleSeparator()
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
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEditDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEditCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheckChequeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PersianDatePicker1
        '
        Me.PersianDatePicker1.EnterMoveNextControl = False
        Me.PersianDatePicker1.LoadEmpty = False
        Me.PersianDatePicker1.Location = New System.Drawing.Point(778, 72)
        Me.PersianDatePicker1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker1.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker1.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker1.Name = "PersianDatePicker1"
        Me.PersianDatePicker1.ReadOnly = False
        Me.PersianDatePicker1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker1.Serial = CType(18650, Long)
        Me.PersianDatePicker1.Size = New System.Drawing.Size(167, 30)
        Me.PersianDatePicker1.TabIndex = 0
        '
        'PersianDatePicker2
        '
        Me.PersianDatePicker2.EnterMoveNextControl = False
        Me.PersianDatePicker2.LoadEmpty = False
        Me.PersianDatePicker2.Location = New System.Drawing.Point(778, 106)
        Me.PersianDatePicker2.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker2.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker2.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker2.Name = "PersianDatePicker2"
        Me.PersianDatePicker2.ReadOnly = False
        Me.PersianDatePicker2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker2.Serial = CType(18650, Long)
        Me.PersianDatePicker2.Size = New System.Drawing.Size(168, 30)
        Me.PersianDatePicker2.TabIndex = 1
        '
        'btnCalc
        '
        Me.btnCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalc.Image = CType(resources.GetObject("btnCalc.Image"), System.Drawing.Image)
        Me.btnCalc.Location = New System.Drawing.Point(773, 272)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(189, 38)
        Me.btnCalc.StyleController = Me.LayoutControl1
        Me.btnCalc.TabIndex = 3
        Me.btnCalc.Text = "نمایش"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnManageVA)
        Me.LayoutControl1.Controls.Add(Me.rdgrpChequeDateType)
        Me.LayoutControl1.Controls.Add(Me.tsCheckChequeDate)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker1)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker2)
        Me.LayoutControl1.Controls.Add(Me.grdResult)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnCalc)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(200, 272, 250, 350)
        Me.LayoutControl1.OptionsFocus.MoveFocusDirection = DevExpress.XtraLayout.MoveFocusDirection.DownThenAcross
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(967, 593)
        Me.LayoutControl1.TabIndex = 67
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(773, 314)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(189, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl1
        Me.DropDownButtonPrint.TabIndex = 72
        Me.DropDownButtonPrint.Text = "چاپ گزارش"
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(778, 140)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(154, 28)
        Me.GroupSelector1.TabIndex = 84
        '
        'btnManageVA
        '
        Me.btnManageVA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnManageVA.Image = CType(resources.GetObject("btnManageVA.Image"), System.Drawing.Image)
        Me.btnManageVA.Location = New System.Drawing.Point(773, 5)
        Me.btnManageVA.Name = "btnManageVA"
        Me.btnManageVA.Size = New System.Drawing.Size(189, 38)
        Me.btnManageVA.StyleController = Me.LayoutControl1
        Me.btnManageVA.TabIndex = 72
        Me.btnManageVA.Text = "مدیریت"
        '
        'rdgrpChequeDateType
        '
        Me.rdgrpChequeDateType.Location = New System.Drawing.Point(773, 205)
        Me.rdgrpChequeDateType.Name = "rdgrpChequeDateType"
        Me.rdgrpChequeDateType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.rdgrpChequeDateType.Properties.Appearance.Options.UseFont = True
        Me.rdgrpChequeDateType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "تاریخ"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "تاریخ وصول")})
        Me.rdgrpChequeDateType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdgrpChequeDateType.Size = New System.Drawing.Size(143, 63)
        Me.rdgrpChequeDateType.StyleController = Me.LayoutControl1
        Me.rdgrpChequeDateType.TabIndex = 68
        '
        'tsCheckChequeDate
        '
        Me.tsCheckChequeDate.EditValue = True
        Me.tsCheckChequeDate.Location = New System.Drawing.Point(773, 177)
        Me.tsCheckChequeDate.Name = "tsCheckChequeDate"
        Me.tsCheckChequeDate.Properties.OffText = "خیر"
        Me.tsCheckChequeDate.Properties.OnText = "بلی"
        Me.tsCheckChequeDate.Size = New System.Drawing.Size(107, 24)
        Me.tsCheckChequeDate.StyleController = Me.LayoutControl1
        Me.tsCheckChequeDate.TabIndex = 82
        '
        'grdResult
        '
        Me.grdResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdResult.DataMember = Nothing
        '
        'grdResult.EmbeddedNavigator
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = "اولین"
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = "آخرین"
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "بعدی 10 تایی"
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "قبلی 10 تایی"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdResult.Location = New System.Drawing.Point(5, 5)
        Me.grdResult.MainView = Me.GridView1
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemButtonEditDues, Me.RepositoryItemButtonEditCosts})
        Me.grdResult.Size = New System.Drawing.Size(764, 583)
        Me.grdResult.TabIndex = 5
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.EvenRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.OddRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.OddRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.grdcold, Me.grdcolInc, Me.grdcolDec, Me.grdcolDescription, Me.grdcolSummaryBefore, Me.grdcolTitle, Me.grdcolSummaryRemained})
        Me.GridView1.GridControl = Me.grdResult
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = "کد، شرح و ..."
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.grdcolTitle, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.GridView1.ViewCaption = "اطلاعات حساب های مجازی"
        '
        'grdcold
        '
        Me.grdcold.AppearanceCell.Options.UseTextOptions = True
        Me.grdcold.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcold.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcold.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcold.Caption = "کد"
        Me.grdcold.FieldName = "کد"
        Me.grdcold.MaxWidth = 84
        Me.grdcold.MinWidth = 84
        Me.grdcold.Name = "grdcold"
        Me.grdcold.OptionsColumn.AllowEdit = False
        Me.grdcold.OptionsColumn.AllowFocus = False
        Me.grdcold.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcold.OptionsColumn.ReadOnly = True
        Me.grdcold.Width = 84
        '
        'grdcolInc
        '
        Me.grdcolInc.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolInc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolInc.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolInc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolInc.Caption = "گردش عریزی اضافه ها"
        Me.grdcolInc.ColumnEdit = Me.RepositoryItemButtonEditDues
        Me.grdcolInc.DisplayFormat.FormatString = "n0"
        Me.grdcolInc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.grdcolInc.FieldName = "گردش عریضی واریزیهاجاری"
        Me.grdcolInc.MaxWidth = 140
        Me.grdcolInc.MinWidth = 110
        Me.grdcolInc.Name = "grdcolInc"
        Me.grdcolInc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolInc.OptionsColumn.ReadOnly = True
        Me.grdcolInc.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.grdcolInc.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "گردش عریضی واریزیهاجاری", "{0:n0}")})
        Me.grdcolInc.Visible = True
        Me.grdcolInc.VisibleIndex = 2
        Me.grdcolInc.Width = 140
        '
        'RepositoryItemButtonEditDues
        '
        Me.RepositoryItemButtonEditDues.AutoHeight = False
        Me.RepositoryItemButtonEditDues.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.RepositoryItemButtonEditDues.EditFormat.FormatString = "n0"
        Me.RepositoryItemButtonEditDues.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemButtonEditDues.Name = "RepositoryItemButtonEditDues"
        '
        'grdcolDec
        '
        Me.grdcolDec.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolDec.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolDec.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolDec.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolDec.Caption = "گردش عریضی هزینه های جاری"
        Me.grdcolDec.ColumnEdit = Me.RepositoryItemButtonEditCosts
        Me.grdcolDec.DisplayFormat.FormatString = "n0"
        Me.grdcolDec.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.grdcolDec.FieldName = "گردش عریضی پرداختی هاجاری"
        Me.grdcolDec.MaxWidth = 140
        Me.grdcolDec.MinWidth = 110
        Me.grdcolDec.Name = "grdcolDec"
        Me.grdcolDec.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolDec.OptionsColumn.ReadOnly = True
        Me.grdcolDec.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.grdcolDec.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "گردش عریضی پرداختی هاجاری", "{0:n0}")})
        Me.grdcolDec.Visible = True
        Me.grdcolDec.VisibleIndex = 3
        Me.grdcolDec.Width = 129
        '
        'RepositoryItemButtonEditCosts
        '
        Me.RepositoryItemButtonEditCosts.AutoHeight = False
        Me.RepositoryItemButtonEditCosts.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.RepositoryItemButtonEditCosts.EditFormat.FormatString = "n0"
        Me.RepositoryItemButtonEditCosts.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemButtonEditCosts.Name = "RepositoryItemButtonEditCosts"
        '
        'grdcolDescription
        '
        Me.grdcolDescription.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolDescription.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolDescription.Caption = "توضیحات"
        Me.grdcolDescription.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.grdcolDescription.FieldName = "شرح"
        Me.grdcolDescription.MinWidth = 50
        Me.grdcolDescription.Name = "grdcolDescription"
        Me.grdcolDescription.OptionsColumn.AllowEdit = False
        Me.grdcolDescription.OptionsColumn.AllowFocus = False
        Me.grdcolDescription.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolDescription.OptionsColumn.ReadOnly = True
        Me.grdcolDescription.Visible = True
        Me.grdcolDescription.VisibleIndex = 5
        Me.grdcolDescription.Width = 134
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'grdcolSummaryBefore
        '
        Me.grdcolSummaryBefore.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolSummaryBefore.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolSummaryBefore.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolSummaryBefore.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolSummaryBefore.Caption = "موجودی ابتدای دوره"
        Me.grdcolSummaryBefore.DisplayFormat.FormatString = "n0"
        Me.grdcolSummaryBefore.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.grdcolSummaryBefore.FieldName = "موجودی اولیه"
        Me.grdcolSummaryBefore.MaxWidth = 140
        Me.grdcolSummaryBefore.MinWidth = 110
        Me.grdcolSummaryBefore.Name = "grdcolSummaryBefore"
        Me.grdcolSummaryBefore.OptionsColumn.AllowEdit = False
        Me.grdcolSummaryBefore.OptionsColumn.AllowFocus = False
        Me.grdcolSummaryBefore.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolSummaryBefore.OptionsColumn.ReadOnly = True
        Me.grdcolSummaryBefore.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "موجودی اولیه", "{0:n0}")})
        Me.grdcolSummaryBefore.Visible = True
        Me.grdcolSummaryBefore.VisibleIndex = 1
        Me.grdcolSummaryBefore.Width = 140
        '
        'grdcolTitle
        '
        Me.grdcolTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolTitle.Caption = "عنوان"
        Me.grdcolTitle.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.grdcolTitle.FieldName = "عنوان"
        Me.grdcolTitle.Name = "grdcolTitle"
        Me.grdcolTitle.OptionsColumn.AllowEdit = False
        Me.grdcolTitle.OptionsColumn.AllowFocus = False
        Me.grdcolTitle.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolTitle.OptionsColumn.ReadOnly = True
        Me.grdcolTitle.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.grdcolTitle.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "پسانداز", "تعداد: {0}")})
        Me.grdcolTitle.Visible = True
        Me.grdcolTitle.VisibleIndex = 0
        Me.grdcolTitle.Width = 141
        '
        'grdcolSummaryRemained
        '
        Me.grdcolSummaryRemained.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolSummaryRemained.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolSummaryRemained.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolSummaryRemained.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolSummaryRemained.Caption = "باقیمانده"
        Me.grdcolSummaryRemained.DisplayFormat.FormatString = "n0"
        Me.grdcolSummaryRemained.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.grdcolSummaryRemained.FieldName = "باقیمانده"
        Me.grdcolSummaryRemained.MaxWidth = 140
        Me.grdcolSummaryRemained.MinWidth = 110
        Me.grdcolSummaryRemained.Name = "grdcolSummaryRemained"
        Me.grdcolSummaryRemained.OptionsColumn.AllowEdit = False
        Me.grdcolSummaryRemained.OptionsColumn.AllowFocus = False
        Me.grdcolSummaryRemained.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolSummaryRemained.OptionsColumn.ReadOnly = True
        Me.grdcolSummaryRemained.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "باقیمانده", "{0:n0}")})
        Me.grdcolSummaryRemained.Visible = True
        Me.grdcolSummaryRemained.VisibleIndex = 4
        Me.grdcolSummaryRemained.Width = 110
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(773, 550)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(189, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "بستن"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlGroup3, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.EmptySpaceItem2, Me.lciCheckChequeDate, Me.lciChequeDateType, Me.LayoutControlItem5, Me.SimpleSeparator1, Me.LayoutControlItem6})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(967, 593)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnCalc
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(768, 267)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(193, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "محاسبه"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem13, Me.LayoutControlItem12, Me.lciGroup})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(768, 44)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(193, 128)
        Me.LayoutControlGroup3.Text = "محاسبه"
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.PersianDatePicker1
        Me.LayoutControlItem13.CustomizationFormText = "از تاریخ"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem13.Name = "lciFromDate"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(183, 34)
        Me.LayoutControlItem13.Text = "از تاریخ"
        Me.LayoutControlItem13.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem13.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(7, 13)
        Me.LayoutControlItem13.TextToControlDistance = 5
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.PersianDatePicker2
        Me.LayoutControlItem12.CustomizationFormText = "تا تاریخ"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(183, 34)
        Me.LayoutControlItem12.Text = "تا تاریخ"
        Me.LayoutControlItem12.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem12.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(6, 13)
        Me.LayoutControlItem12.TextToControlDistance = 5
        '
        'lciGroup
        '
        Me.lciGroup.Control = Me.GroupSelector1
        Me.lciGroup.Location = New System.Drawing.Point(0, 68)
        Me.lciGroup.Name = "lciGroup"
        Me.lciGroup.Size = New System.Drawing.Size(183, 32)
        Me.lciGroup.Text = "گروه"
        Me.lciGroup.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciGroup.TextSize = New System.Drawing.Size(20, 13)
        Me.lciGroup.TextToControlDistance = 5
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdResult
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(768, 587)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnClose
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(768, 545)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(193, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(768, 351)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(191, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(191, 10)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(193, 194)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciCheckChequeDate
        '
        Me.lciCheckChequeDate.Control = Me.tsCheckChequeDate
        Me.lciCheckChequeDate.Location = New System.Drawing.Point(768, 172)
        Me.lciCheckChequeDate.Name = "lciCheckChequeDate"
        Me.lciCheckChequeDate.Size = New System.Drawing.Size(193, 28)
        Me.lciCheckChequeDate.Text = "دارای تاریخ سر رسید"
        Me.lciCheckChequeDate.TextSize = New System.Drawing.Size(79, 13)
        '
        'lciChequeDateType
        '
        Me.lciChequeDateType.Control = Me.rdgrpChequeDateType
        Me.lciChequeDateType.Location = New System.Drawing.Point(768, 200)
        Me.lciChequeDateType.MaxSize = New System.Drawing.Size(0, 67)
        Me.lciChequeDateType.MinSize = New System.Drawing.Size(100, 67)
        Me.lciChequeDateType.Name = "lciChequeDateType"
        Me.lciChequeDateType.Size = New System.Drawing.Size(193, 67)
        Me.lciChequeDateType.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciChequeDateType.Text = "نوع تاریخ چک"
        Me.lciChequeDateType.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciChequeDateType.TextSize = New System.Drawing.Size(41, 13)
        Me.lciChequeDateType.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnManageVA
        Me.LayoutControlItem5.Location = New System.Drawing.Point(768, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(193, 42)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'SimpleSeparator1
        '
        Me.SimpleSeparator1.AllowHotTrack = False
        Me.SimpleSeparator1.Location = New System.Drawing.Point(768, 42)
        Me.SimpleSeparator1.Name = "SimpleSeparator1"
        Me.SimpleSeparator1.Size = New System.Drawing.Size(193, 2)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem6.Location = New System.Drawing.Point(768, 309)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(193, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "گزارش حساب های مجازی"
        Me.SaveFileDialog1.Filter = "فایل اکسل|*.xlsx|All Files|*.*"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(967, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 593)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(967, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 593)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(967, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 593)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "پیش نمایش چاپ"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "ارسال به اکسل"
        Me.BarButtonItemExport2Excel.Id = 1
        Me.BarButtonItemExport2Excel.Name = "BarButtonItemExport2Excel"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'rptVirtualAccounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(967, 593)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(790, 598)
        Me.Name = "rptVirtualAccounts"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گزارش حساب های مجازی"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEditDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEditCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheckChequeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleSeparator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PersianDatePicker1 As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePicker2 As PersianDatePicker.PersianDatePicker
    Friend WithEvents btnCalc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdcold As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdcolInc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdcolDec As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdcolDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdcolSummaryBefore As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdcolTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grdcolSummaryRemained As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tsCheckChequeDate As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciCheckChequeDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rdgrpChequeDateType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lciChequeDateType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnManageVA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleSeparator1 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents GroupSelector1 As Zenrerix.GroupSelector
    Friend WithEvents lciGroup As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemButtonEditDues As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemButtonEditCosts As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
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
