<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptPerson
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptPerson))
        Me.PersianDatePicker1 = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePicker2 = New PersianDatePicker.PersianDatePicker()
        Me.btnCalc = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.tsBalanceCreditLockUnlock = New DevExpress.XtraEditors.ToggleSwitch()
        Me.PersonSelector1 = New Zenrerix.PersonSelector()
        Me.tsBalanceBeforeInSummary = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsWithPersonDetails = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsWithRecMoneyDetails = New DevExpress.XtraEditors.ToggleSwitch()
        Me.rdgrpChequeDateType = New DevExpress.XtraEditors.RadioGroup()
        Me.tsCheckChequeDate = New DevExpress.XtraEditors.ToggleSwitch()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBalanceAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreditAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDebitAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCheckChequeDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciChequeDateType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.GridControlMultiPrint = New DevExpress.XtraGrid.GridControl()
        Me.grdviewMultiPrint = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMultiPrintID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMultiName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMultiPrintOwner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colMultiPrintTenant = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmbNameOf = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnDeselectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintMulti = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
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
        CType(Me.tsBalanceCreditLockUnlock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsBalanceBeforeInSummary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithPersonDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithRecMoneyDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheckChequeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.GridControlMultiPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewMultiPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbNameOf.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PersianDatePicker1
        '
        Me.PersianDatePicker1.EnterMoveNextControl = False
        Me.PersianDatePicker1.LoadEmpty = False
        Me.PersianDatePicker1.Location = New System.Drawing.Point(515, 76)
        Me.PersianDatePicker1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker1.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker1.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker1.Name = "PersianDatePicker1"
        Me.PersianDatePicker1.ReadOnly = False
        Me.PersianDatePicker1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker1.Serial = "89"
        Me.PersianDatePicker1.Size = New System.Drawing.Size(227, 30)
        Me.PersianDatePicker1.TabIndex = 0
        '
        'PersianDatePicker2
        '
        Me.PersianDatePicker2.EnterMoveNextControl = False
        Me.PersianDatePicker2.LoadEmpty = False
        Me.PersianDatePicker2.Location = New System.Drawing.Point(515, 110)
        Me.PersianDatePicker2.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker2.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker2.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker2.Name = "PersianDatePicker2"
        Me.PersianDatePicker2.ReadOnly = False
        Me.PersianDatePicker2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker2.Serial = "89"
        Me.PersianDatePicker2.Size = New System.Drawing.Size(228, 30)
        Me.PersianDatePicker2.TabIndex = 1
        '
        'btnCalc
        '
        Me.btnCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalc.Image = CType(resources.GetObject("btnCalc.Image"), System.Drawing.Image)
        Me.btnCalc.Location = New System.Drawing.Point(510, 356)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(249, 38)
        Me.btnCalc.StyleController = Me.LayoutControl1
        Me.btnCalc.TabIndex = 5
        Me.btnCalc.Text = "  محاسبه گزارش"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.tsBalanceCreditLockUnlock)
        Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl1.Controls.Add(Me.tsBalanceBeforeInSummary)
        Me.LayoutControl1.Controls.Add(Me.tsWithPersonDetails)
        Me.LayoutControl1.Controls.Add(Me.tsWithRecMoneyDetails)
        Me.LayoutControl1.Controls.Add(Me.rdgrpChequeDateType)
        Me.LayoutControl1.Controls.Add(Me.tsCheckChequeDate)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.grdResult)
        Me.LayoutControl1.Controls.Add(Me.btnCalc)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker1)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker2)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsFocus.MoveFocusDirection = DevExpress.XtraLayout.MoveFocusDirection.DownThenAcross
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(764, 542)
        Me.LayoutControl1.TabIndex = 47
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(510, 398)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(249, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl1
        Me.DropDownButtonPrint.TabIndex = 108
        Me.DropDownButtonPrint.Text = "چاپ"
        '
        'tsBalanceCreditLockUnlock
        '
        Me.tsBalanceCreditLockUnlock.EditValue = True
        Me.tsBalanceCreditLockUnlock.Location = New System.Drawing.Point(510, 233)
        Me.tsBalanceCreditLockUnlock.Name = "tsBalanceCreditLockUnlock"
        Me.tsBalanceCreditLockUnlock.Properties.OffText = "خیر"
        Me.tsBalanceCreditLockUnlock.Properties.OnText = "بلی"
        Me.tsBalanceCreditLockUnlock.Size = New System.Drawing.Size(107, 24)
        Me.tsBalanceCreditLockUnlock.StyleController = Me.LayoutControl1
        Me.tsBalanceCreditLockUnlock.TabIndex = 56
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = False
        Me.PersonSelector1.CanClear = True
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(510, 21)
        Me.PersonSelector1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = False
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = False
        Me.PersonSelector1.ShowUnitCodeColumn = False
        Me.PersonSelector1.Size = New System.Drawing.Size(249, 28)
        Me.PersonSelector1.TabIndex = 85
        Me.PersonSelector1.WithUnknown = False
        '
        'tsBalanceBeforeInSummary
        '
        Me.tsBalanceBeforeInSummary.EditValue = True
        Me.tsBalanceBeforeInSummary.Location = New System.Drawing.Point(510, 205)
        Me.tsBalanceBeforeInSummary.Name = "tsBalanceBeforeInSummary"
        Me.tsBalanceBeforeInSummary.Properties.OffText = "خیر"
        Me.tsBalanceBeforeInSummary.Properties.OnText = "بلی"
        Me.tsBalanceBeforeInSummary.Size = New System.Drawing.Size(107, 24)
        Me.tsBalanceBeforeInSummary.StyleController = Me.LayoutControl1
        Me.tsBalanceBeforeInSummary.TabIndex = 55
        '
        'tsWithPersonDetails
        '
        Me.tsWithPersonDetails.EditValue = True
        Me.tsWithPersonDetails.Location = New System.Drawing.Point(510, 149)
        Me.tsWithPersonDetails.Name = "tsWithPersonDetails"
        Me.tsWithPersonDetails.Properties.OffText = "خیر"
        Me.tsWithPersonDetails.Properties.OnText = "بلی"
        Me.tsWithPersonDetails.Size = New System.Drawing.Size(107, 24)
        Me.tsWithPersonDetails.StyleController = Me.LayoutControl1
        Me.tsWithPersonDetails.TabIndex = 84
        '
        'tsWithRecMoneyDetails
        '
        Me.tsWithRecMoneyDetails.EditValue = True
        Me.tsWithRecMoneyDetails.Location = New System.Drawing.Point(510, 177)
        Me.tsWithRecMoneyDetails.Name = "tsWithRecMoneyDetails"
        Me.tsWithRecMoneyDetails.Properties.OffText = "خیر"
        Me.tsWithRecMoneyDetails.Properties.OnText = "بلی"
        Me.tsWithRecMoneyDetails.Size = New System.Drawing.Size(107, 24)
        Me.tsWithRecMoneyDetails.StyleController = Me.LayoutControl1
        Me.tsWithRecMoneyDetails.TabIndex = 54
        '
        'rdgrpChequeDateType
        '
        Me.rdgrpChequeDateType.Location = New System.Drawing.Point(510, 289)
        Me.rdgrpChequeDateType.Name = "rdgrpChequeDateType"
        Me.rdgrpChequeDateType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.rdgrpChequeDateType.Properties.Appearance.Options.UseFont = True
        Me.rdgrpChequeDateType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "تاریخ سند"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "تاریخ فیش واریزی")})
        Me.rdgrpChequeDateType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdgrpChequeDateType.Size = New System.Drawing.Size(203, 63)
        Me.rdgrpChequeDateType.StyleController = Me.LayoutControl1
        Me.rdgrpChequeDateType.TabIndex = 49
        '
        'tsCheckChequeDate
        '
        Me.tsCheckChequeDate.EditValue = True
        Me.tsCheckChequeDate.Location = New System.Drawing.Point(510, 261)
        Me.tsCheckChequeDate.Name = "tsCheckChequeDate"
        Me.tsCheckChequeDate.Properties.OffText = "خیر"
        Me.tsCheckChequeDate.Properties.OnText = "بلی"
        Me.tsCheckChequeDate.Size = New System.Drawing.Size(107, 24)
        Me.tsCheckChequeDate.StyleController = Me.LayoutControl1
        Me.tsCheckChequeDate.TabIndex = 53
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(510, 499)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(249, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "   خروج"
        '
        'grdResult
        '
        Me.grdResult.DataMember = "Report"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = "اولین"
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = "آخرین"
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "بعدی (صفحه)"
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "قبلی (صفحه)"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "ردیف {0} از {1}"
        Me.grdResult.Location = New System.Drawing.Point(5, 5)
        Me.grdResult.MainView = Me.GridView1
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBox1})
        Me.grdResult.Size = New System.Drawing.Size(501, 532)
        Me.grdResult.TabIndex = 7
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colColumn1, Me.colBalanceAmount, Me.colDate, Me.colCreditAmount, Me.colDebitAmount, Me.colComment, Me.colColumn7})
        Me.GridView1.GridControl = Me.grdResult
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = "بازه جستجو"
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.ViewCaption = "گزارش شخصی"
        '
        'colColumn1
        '
        Me.colColumn1.Caption = "کد حساب"
        Me.colColumn1.FieldName = "کد حساب"
        Me.colColumn1.Name = "colColumn1"
        Me.colColumn1.OptionsColumn.AllowEdit = False
        '
        'colBalanceAmount
        '
        Me.colBalanceAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colBalanceAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colBalanceAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colBalanceAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBalanceAmount.Caption = "سود/زیان"
        Me.colBalanceAmount.DisplayFormat.FormatString = "###,###,###"
        Me.colBalanceAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBalanceAmount.FieldName = "مانده"
        Me.colBalanceAmount.MaxWidth = 150
        Me.colBalanceAmount.MinWidth = 150
        Me.colBalanceAmount.Name = "colBalanceAmount"
        Me.colBalanceAmount.OptionsColumn.AllowEdit = False
        Me.colBalanceAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom)})
        Me.colBalanceAmount.Visible = True
        Me.colBalanceAmount.VisibleIndex = 3
        Me.colBalanceAmount.Width = 150
        '
        'colDate
        '
        Me.colDate.AppearanceCell.Options.UseTextOptions = True
        Me.colDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.Caption = "تاریخ"
        Me.colDate.FieldName = "تاریخ سند"
        Me.colDate.MaxWidth = 84
        Me.colDate.MinWidth = 84
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        Me.colDate.Width = 84
        '
        'colCreditAmount
        '
        Me.colCreditAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colCreditAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCreditAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colCreditAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCreditAmount.Caption = "بستانکار"
        Me.colCreditAmount.DisplayFormat.FormatString = "###,###,###"
        Me.colCreditAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCreditAmount.FieldName = "بستانکار"
        Me.colCreditAmount.MaxWidth = 100
        Me.colCreditAmount.MinWidth = 100
        Me.colCreditAmount.Name = "colCreditAmount"
        Me.colCreditAmount.OptionsColumn.AllowEdit = False
        Me.colCreditAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "بستانکار", "جمع = {0:###,###,###}")})
        Me.colCreditAmount.Visible = True
        Me.colCreditAmount.VisibleIndex = 2
        Me.colCreditAmount.Width = 100
        '
        'colDebitAmount
        '
        Me.colDebitAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colDebitAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDebitAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colDebitAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDebitAmount.Caption = "بدهکار"
        Me.colDebitAmount.DisplayFormat.FormatString = "###,###,###"
        Me.colDebitAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDebitAmount.FieldName = "بدهکار"
        Me.colDebitAmount.MaxWidth = 100
        Me.colDebitAmount.MinWidth = 100
        Me.colDebitAmount.Name = "colDebitAmount"
        Me.colDebitAmount.OptionsColumn.AllowEdit = False
        Me.colDebitAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "بدهکار", "جمع = {0:###,###,###}")})
        Me.colDebitAmount.Visible = True
        Me.colDebitAmount.VisibleIndex = 1
        Me.colDebitAmount.Width = 100
        '
        'colComment
        '
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = "توضیحات"
        Me.colComment.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colComment.FieldName = "توضیحات"
        Me.colComment.Name = "colComment"
        Me.colComment.OptionsColumn.AllowEdit = False
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 4
        Me.colComment.Width = 400
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colColumn7
        '
        Me.colColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.colColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.colColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colColumn7.Caption = "تصویر"
        Me.colColumn7.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.colColumn7.FieldName = "تصویر"
        Me.colColumn7.MaxWidth = 300
        Me.colColumn7.MinWidth = 80
        Me.colColumn7.Name = "colColumn7"
        Me.colColumn7.OptionsColumn.AllowEdit = False
        Me.colColumn7.Width = 80
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlItem1, Me.EmptySpaceItem2, Me.LayoutControlItem12, Me.LayoutControlItem11, Me.lciCheckChequeDate, Me.lciChequeDateType, Me.LayoutControlItem6, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem2, Me.LayoutControlItem16})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(764, 542)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "محدوده تاریخ گزارش"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem4})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(505, 48)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(253, 96)
        Me.LayoutControlGroup2.Text = "محدوده تاریخ گزارش"
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.PersianDatePicker1
        Me.LayoutControlItem5.CustomizationFormText = "از تاریخ"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(243, 34)
        Me.LayoutControlItem5.Text = "از تاریخ"
        Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem5.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(7, 13)
        Me.LayoutControlItem5.TextToControlDistance = 5
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.PersianDatePicker2
        Me.LayoutControlItem4.CustomizationFormText = "تا تاریخ"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(243, 34)
        Me.LayoutControlItem4.Text = "تا تاریخ"
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(6, 13)
        Me.LayoutControlItem4.TextToControlDistance = 5
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnCalc
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(505, 351)
        Me.LayoutControlItem1.Name = "LayoutControlItem11"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(253, 42)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(505, 435)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(231, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(231, 10)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(253, 59)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnClose
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(505, 494)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(253, 42)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.grdResult
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(505, 536)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'lciCheckChequeDate
        '
        Me.lciCheckChequeDate.Control = Me.tsCheckChequeDate
        Me.lciCheckChequeDate.Location = New System.Drawing.Point(505, 256)
        Me.lciCheckChequeDate.Name = "lciCheckChequeDate"
        Me.lciCheckChequeDate.Size = New System.Drawing.Size(253, 28)
        Me.lciCheckChequeDate.Text = "نمایش اسناد به تاریخ فیش واریزی یا پاس شدن چک؟"
        Me.lciCheckChequeDate.TextSize = New System.Drawing.Size(139, 13)
        '
        'lciChequeDateType
        '
        Me.lciChequeDateType.Control = Me.rdgrpChequeDateType
        Me.lciChequeDateType.Location = New System.Drawing.Point(505, 284)
        Me.lciChequeDateType.MaxSize = New System.Drawing.Size(0, 67)
        Me.lciChequeDateType.MinSize = New System.Drawing.Size(100, 67)
        Me.lciChequeDateType.Name = "lciChequeDateType"
        Me.lciChequeDateType.Size = New System.Drawing.Size(253, 67)
        Me.lciChequeDateType.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciChequeDateType.Text = "اعمال در گزارش بر حسب:"
        Me.lciChequeDateType.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciChequeDateType.TextSize = New System.Drawing.Size(41, 13)
        Me.lciChequeDateType.TextToControlDistance = 5
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.tsWithRecMoneyDetails
        Me.LayoutControlItem6.Location = New System.Drawing.Point(505, 172)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(253, 28)
        Me.LayoutControlItem6.Text = "با ذکر فیش های واریزی؟"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(139, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.tsWithPersonDetails
        Me.LayoutControlItem13.Location = New System.Drawing.Point(505, 144)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(253, 28)
        Me.LayoutControlItem13.Text = "با اطلاعات اشخاص؟"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(139, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.tsBalanceBeforeInSummary
        Me.LayoutControlItem14.Location = New System.Drawing.Point(505, 200)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(253, 28)
        Me.LayoutControlItem14.Text = "درج مانده قبل در خلاصه گزارش؟"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(139, 13)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.PersonSelector1
        Me.LayoutControlItem15.Location = New System.Drawing.Point(505, 0)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(253, 48)
        Me.LayoutControlItem15.Text = "انتخاب شخص:"
        Me.LayoutControlItem15.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(139, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.tsBalanceCreditLockUnlock
        Me.LayoutControlItem2.Location = New System.Drawing.Point(505, 228)
        Me.LayoutControlItem2.Name = "LayoutControlItem8"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(253, 28)
        Me.LayoutControlItem2.Text = "منظور نمودن بلوکه بدهکار در سود و زیان؟"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(139, 13)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem16.Location = New System.Drawing.Point(505, 393)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(253, 42)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(764, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(22, 542)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("dea20c21-7d0b-492d-ae18-0301c79c964c")
        Me.DockPanel1.Image = CType(resources.GetObject("DockPanel1.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockAsTabbedDocument = False
        Me.DockPanel1.Options.AllowDockBottom = False
        Me.DockPanel1.Options.AllowDockFill = False
        Me.DockPanel1.Options.AllowDockLeft = False
        Me.DockPanel1.Options.AllowDockTop = False
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.FloatOnDblClick = False
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(376, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(376, 542)
        Me.DockPanel1.Text = "اشخاص مورد نظر"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(367, 515)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.GridControlMultiPrint)
        Me.LayoutControl2.Controls.Add(Me.cmbNameOf)
        Me.LayoutControl2.Controls.Add(Me.btnDeselectAll)
        Me.LayoutControl2.Controls.Add(Me.btnSelectAll)
        Me.LayoutControl2.Controls.Add(Me.btnPrintMulti)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup3
        Me.LayoutControl2.Size = New System.Drawing.Size(367, 515)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'GridControlMultiPrint
        '
        Me.GridControlMultiPrint.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControlMultiPrint.DataMember = "VirtualRow"
        '
        '
        '
        Me.GridControlMultiPrint.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControlMultiPrint.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControlMultiPrint.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControlMultiPrint.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControlMultiPrint.EmbeddedNavigator.Buttons.First.Hint = "اولین"
        Me.GridControlMultiPrint.EmbeddedNavigator.Buttons.Last.Hint = "آخرین"
        Me.GridControlMultiPrint.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.GridControlMultiPrint.EmbeddedNavigator.Buttons.NextPage.Hint = "بعدی (صفحه)"
        Me.GridControlMultiPrint.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.GridControlMultiPrint.EmbeddedNavigator.Buttons.PrevPage.Hint = "قبلی (صفحه)"
        Me.GridControlMultiPrint.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControlMultiPrint.EmbeddedNavigator.TextStringFormat = "ردیف {0} از {1}"
        Me.GridControlMultiPrint.Location = New System.Drawing.Point(4, 28)
        Me.GridControlMultiPrint.MainView = Me.grdviewMultiPrint
        Me.GridControlMultiPrint.Name = "GridControlMultiPrint"
        Me.GridControlMultiPrint.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.GridControlMultiPrint.Size = New System.Drawing.Size(359, 415)
        Me.GridControlMultiPrint.TabIndex = 49
        Me.GridControlMultiPrint.UseEmbeddedNavigator = True
        Me.GridControlMultiPrint.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewMultiPrint})
        '
        'grdviewMultiPrint
        '
        Me.grdviewMultiPrint.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMultiPrintID, Me.colMultiName, Me.colMultiPrintOwner, Me.colMultiPrintTenant})
        Me.grdviewMultiPrint.GridControl = Me.GridControlMultiPrint
        Me.grdviewMultiPrint.Name = "grdviewMultiPrint"
        Me.grdviewMultiPrint.OptionsFind.AlwaysVisible = True
        Me.grdviewMultiPrint.OptionsFind.FindNullPrompt = "بازه جستجو"
        Me.grdviewMultiPrint.OptionsNavigation.AutoFocusNewRow = True
        Me.grdviewMultiPrint.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewMultiPrint.OptionsSelection.MultiSelect = True
        Me.grdviewMultiPrint.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.grdviewMultiPrint.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewMultiPrint.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewMultiPrint.OptionsView.RowAutoHeight = True
        Me.grdviewMultiPrint.OptionsView.ShowGroupPanel = False
        '
        'colMultiPrintID
        '
        Me.colMultiPrintID.Caption = "ردیف"
        Me.colMultiPrintID.FieldName = "ردیف"
        Me.colMultiPrintID.Name = "colMultiPrintID"
        '
        'colMultiName
        '
        Me.colMultiName.AppearanceHeader.Options.UseTextOptions = True
        Me.colMultiName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMultiName.Caption = "نام"
        Me.colMultiName.FieldName = "نام کامل"
        Me.colMultiName.MinWidth = 80
        Me.colMultiName.Name = "colMultiName"
        Me.colMultiName.OptionsColumn.AllowEdit = False
        Me.colMultiName.OptionsColumn.AllowFocus = False
        Me.colMultiName.OptionsColumn.ReadOnly = True
        Me.colMultiName.Visible = True
        Me.colMultiName.VisibleIndex = 1
        Me.colMultiName.Width = 97
        '
        'colMultiPrintOwner
        '
        Me.colMultiPrintOwner.AppearanceCell.Options.UseTextOptions = True
        Me.colMultiPrintOwner.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colMultiPrintOwner.AppearanceHeader.Options.UseTextOptions = True
        Me.colMultiPrintOwner.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMultiPrintOwner.Caption = "مالک"
        Me.colMultiPrintOwner.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.colMultiPrintOwner.FieldName = "املاک مالک"
        Me.colMultiPrintOwner.MinWidth = 50
        Me.colMultiPrintOwner.Name = "colMultiPrintOwner"
        Me.colMultiPrintOwner.OptionsColumn.AllowEdit = False
        Me.colMultiPrintOwner.OptionsColumn.AllowFocus = False
        Me.colMultiPrintOwner.OptionsColumn.ReadOnly = True
        Me.colMultiPrintOwner.Visible = True
        Me.colMultiPrintOwner.VisibleIndex = 2
        Me.colMultiPrintOwner.Width = 50
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'colMultiPrintTenant
        '
        Me.colMultiPrintTenant.AppearanceCell.Options.UseTextOptions = True
        Me.colMultiPrintTenant.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colMultiPrintTenant.AppearanceHeader.Options.UseTextOptions = True
        Me.colMultiPrintTenant.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMultiPrintTenant.Caption = "مشتری"
        Me.colMultiPrintTenant.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.colMultiPrintTenant.FieldName = "املاک مشتری"
        Me.colMultiPrintTenant.MinWidth = 50
        Me.colMultiPrintTenant.Name = "colMultiPrintTenant"
        Me.colMultiPrintTenant.OptionsColumn.AllowEdit = False
        Me.colMultiPrintTenant.OptionsColumn.AllowFocus = False
        Me.colMultiPrintTenant.OptionsColumn.ReadOnly = True
        Me.colMultiPrintTenant.Visible = True
        Me.colMultiPrintTenant.VisibleIndex = 3
        Me.colMultiPrintTenant.Width = 99
        '
        'cmbNameOf
        '
        Me.cmbNameOf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbNameOf.Location = New System.Drawing.Point(4, 4)
        Me.cmbNameOf.Name = "cmbNameOf"
        Me.cmbNameOf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNameOf.Properties.Items.AddRange(New Object() {"همه اشخاص", "همه مالکین", "همه مشتریان", "همه کارکنان و پیمانکاران", "مشارکت کنندگان در اراضی"})
        Me.cmbNameOf.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbNameOf.Size = New System.Drawing.Size(302, 20)
        Me.cmbNameOf.StyleController = Me.LayoutControl2
        Me.cmbNameOf.TabIndex = 91
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeselectAll.Location = New System.Drawing.Point(4, 447)
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Size = New System.Drawing.Size(175, 22)
        Me.btnDeselectAll.StyleController = Me.LayoutControl2
        Me.btnDeselectAll.TabIndex = 99
        Me.btnDeselectAll.Text = "عدم انتخاب"
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAll.Location = New System.Drawing.Point(183, 447)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(180, 22)
        Me.btnSelectAll.StyleController = Me.LayoutControl2
        Me.btnSelectAll.TabIndex = 98
        Me.btnSelectAll.Text = "انتخاب همه"
        '
        'btnPrintMulti
        '
        Me.btnPrintMulti.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintMulti.Image = CType(resources.GetObject("btnPrintMulti.Image"), System.Drawing.Image)
        Me.btnPrintMulti.Location = New System.Drawing.Point(4, 473)
        Me.btnPrintMulti.Name = "btnPrintMulti"
        Me.btnPrintMulti.Size = New System.Drawing.Size(359, 38)
        Me.btnPrintMulti.StyleController = Me.LayoutControl2
        Me.btnPrintMulti.TabIndex = 50
        Me.btnPrintMulti.Text = "چاپ"
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(367, 515)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnPrintMulti
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 469)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(363, 42)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnSelectAll
        Me.LayoutControlItem7.Location = New System.Drawing.Point(179, 443)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(184, 26)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnDeselectAll
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 443)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(179, 26)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.cmbNameOf
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(363, 24)
        Me.LayoutControlItem9.Text = "نام اشخاص چه کسانی باشند؟"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(54, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.GridControlMultiPrint
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(363, 419)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "Export.xlsx"
        Me.SaveFileDialog1.Filter = "Excel Files(*.xlsx)|*.xlsx"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(786, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 542)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(786, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 542)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(786, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 542)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "چاپ گزارش"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "ذخیره در اکسل"
        Me.BarButtonItemExport2Excel.Id = 1
        Me.BarButtonItemExport2Excel.Name = "BarButtonItemExport2Excel"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'rptPerson
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(786, 542)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(742, 580)
        Me.Name = "rptPerson"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گزارش شخصی"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.tsBalanceCreditLockUnlock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsBalanceBeforeInSummary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithPersonDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithRecMoneyDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheckChequeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.GridControlMultiPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewMultiPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbNameOf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents colColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBalanceAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreditAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebitAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsCheckChequeDate As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciCheckChequeDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btnPrintMulti As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnSelectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnDeselectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbNameOf As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControlMultiPrint As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewMultiPrint As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMultiName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMultiPrintOwner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colMultiPrintTenant As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colMultiPrintID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents rdgrpChequeDateType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lciChequeDateType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsWithRecMoneyDetails As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsWithPersonDetails As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsBalanceBeforeInSummary As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersonSelector1 As Zenrerix.PersonSelector
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsBalanceCreditLockUnlock As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExport2Excel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents DropDownButtonPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
End Class
