<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptHazinehSahmeVahedha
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptHazinehSahmeVahedha))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.MultiCostKindSelector1 = New Zenrerix.MultiCostKindSelector()
        Me.chkGroupByUnit = New DevExpress.XtraEditors.CheckEdit()
        Me.tsWithNoCharge = New DevExpress.XtraEditors.ToggleSwitch()
        Me.chkShowAsSummary = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbGroupExpensesBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkSameCostsAsOne = New DevExpress.XtraEditors.CheckEdit()
        Me.btnCalc = New DevExpress.XtraEditors.SimpleButton()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.grdviewportions = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grdcolCostId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolDaysNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolUnitPersonCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitIdnew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditUnits = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grdcolAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolKind = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolPersonId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditPersons = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCostAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PersianDatePicker2 = New PersianDatePicker.PersianDatePicker()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePicker1 = New PersianDatePicker.PersianDatePicker()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSameCostsAsOne = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGroupExpensesBy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciGroupByUnit = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciShowAsSummary = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.grdSummary = New DevExpress.XtraGrid.GridControl()
        Me.dsSummary = New System.Data.DataSet()
        Me.DataTable4 = New System.Data.DataTable()
        Me.DataColumn31 = New System.Data.DataColumn()
        Me.DataColumn32 = New System.Data.DataColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpesne = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItemExport2Excel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.chkGroupByUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithNoCharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowAsSummary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGroupExpensesBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSameCostsAsOne.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewportions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSameCostsAsOne, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroupExpensesBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroupByUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciShowAsSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.MultiCostKindSelector1)
        Me.LayoutControl1.Controls.Add(Me.chkGroupByUnit)
        Me.LayoutControl1.Controls.Add(Me.tsWithNoCharge)
        Me.LayoutControl1.Controls.Add(Me.chkShowAsSummary)
        Me.LayoutControl1.Controls.Add(Me.cmbGroupExpensesBy)
        Me.LayoutControl1.Controls.Add(Me.chkSameCostsAsOne)
        Me.LayoutControl1.Controls.Add(Me.btnCalc)
        Me.LayoutControl1.Controls.Add(Me.grdResult)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker2)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(673, 599, 250, 350)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(989, 539)
        Me.LayoutControl1.TabIndex = 23
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(690, 268)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(287, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl1
        Me.DropDownButtonPrint.TabIndex = 112
        Me.DropDownButtonPrint.Text = "چاپ"
        '
        'MultiCostKindSelector1
        '
        Me.MultiCostKindSelector1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MultiCostKindSelector1.Appearance.Options.UseFont = True
        Me.MultiCostKindSelector1.Location = New System.Drawing.Point(690, 90)
        Me.MultiCostKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.MultiCostKindSelector1.Name = "MultiCostKindSelector1"
        Me.MultiCostKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MultiCostKindSelector1.Size = New System.Drawing.Size(287, 34)
        Me.MultiCostKindSelector1.TabIndex = 97
        '
        'chkGroupByUnit
        '
        Me.chkGroupByUnit.Location = New System.Drawing.Point(690, 151)
        Me.chkGroupByUnit.Name = "chkGroupByUnit"
        Me.chkGroupByUnit.Properties.Appearance.Options.UseTextOptions = True
        Me.chkGroupByUnit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkGroupByUnit.Properties.Caption = "تفکیک بر اساس واحد"
        Me.chkGroupByUnit.Size = New System.Drawing.Size(287, 19)
        Me.chkGroupByUnit.StyleController = Me.LayoutControl1
        Me.chkGroupByUnit.TabIndex = 27
        Me.chkGroupByUnit.Visible = False
        '
        'tsWithNoCharge
        '
        Me.tsWithNoCharge.Location = New System.Drawing.Point(690, 198)
        Me.tsWithNoCharge.Name = "tsWithNoCharge"
        Me.tsWithNoCharge.Properties.OffText = "خیر"
        Me.tsWithNoCharge.Properties.OnText = "بله"
        Me.tsWithNoCharge.Size = New System.Drawing.Size(153, 24)
        Me.tsWithNoCharge.StyleController = Me.LayoutControl1
        Me.tsWithNoCharge.TabIndex = 96
        '
        'chkShowAsSummary
        '
        Me.chkShowAsSummary.Location = New System.Drawing.Point(690, 128)
        Me.chkShowAsSummary.Name = "chkShowAsSummary"
        Me.chkShowAsSummary.Properties.Appearance.Options.UseTextOptions = True
        Me.chkShowAsSummary.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkShowAsSummary.Properties.Caption = "نمایش به صورت خلاصه"
        Me.chkShowAsSummary.Size = New System.Drawing.Size(287, 19)
        Me.chkShowAsSummary.StyleController = Me.LayoutControl1
        Me.chkShowAsSummary.TabIndex = 26
        Me.chkShowAsSummary.Visible = False
        '
        'cmbGroupExpensesBy
        '
        Me.cmbGroupExpensesBy.EditValue = "مقطع"
        Me.cmbGroupExpensesBy.Location = New System.Drawing.Point(690, 174)
        Me.cmbGroupExpensesBy.Name = "cmbGroupExpensesBy"
        Me.cmbGroupExpensesBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGroupExpensesBy.Properties.Items.AddRange(New Object() {"دوره", "شش ماهه", "مقطع"})
        Me.cmbGroupExpensesBy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGroupExpensesBy.Size = New System.Drawing.Size(150, 20)
        Me.cmbGroupExpensesBy.StyleController = Me.LayoutControl1
        Me.cmbGroupExpensesBy.TabIndex = 76
        '
        'chkSameCostsAsOne
        '
        Me.chkSameCostsAsOne.Location = New System.Drawing.Point(844, 174)
        Me.chkSameCostsAsOne.Name = "chkSameCostsAsOne"
        Me.chkSameCostsAsOne.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSameCostsAsOne.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSameCostsAsOne.Properties.Caption = "جمع هزینه های مشابه"
        Me.chkSameCostsAsOne.Size = New System.Drawing.Size(133, 19)
        Me.chkSameCostsAsOne.StyleController = Me.LayoutControl1
        Me.chkSameCostsAsOne.TabIndex = 25
        Me.chkSameCostsAsOne.Visible = False
        '
        'btnCalc
        '
        Me.btnCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalc.Image = CType(resources.GetObject("btnCalc.Image"), System.Drawing.Image)
        Me.btnCalc.Location = New System.Drawing.Point(690, 226)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(287, 38)
        Me.btnCalc.StyleController = Me.LayoutControl1
        Me.btnCalc.TabIndex = 25
        Me.btnCalc.Text = "محاسبه"
        '
        'grdResult
        '
        Me.grdResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdResult.DataMember = "CostSummaryReportsDto"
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
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdResult.Location = New System.Drawing.Point(12, 12)
        Me.grdResult.MainView = Me.grdviewportions
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEditUnits, Me.RepositoryItemSearchLookUpEditPersons})
        Me.grdResult.Size = New System.Drawing.Size(674, 515)
        Me.grdResult.TabIndex = 25
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewportions})
        '
        'grdviewportions
        '
        Me.grdviewportions.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.grdviewportions.AppearancePrint.EvenRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdviewportions.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewportions.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewportions.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewportions.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdviewportions.AppearancePrint.GroupFooter.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewportions.AppearancePrint.GroupFooter.Options.UseFont = True
        Me.grdviewportions.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewportions.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdviewportions.AppearancePrint.GroupRow.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewportions.AppearancePrint.GroupRow.Options.UseFont = True
        Me.grdviewportions.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewportions.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewportions.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewportions.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewportions.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewportions.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdviewportions.AppearancePrint.OddRow.Options.UseTextOptions = True
        Me.grdviewportions.AppearancePrint.OddRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdviewportions.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewportions.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewportions.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewportions.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdviewportions.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.grdcolCostId, Me.grdcolDaysNumber, Me.grdcolUnitPersonCount, Me.colUnitIdnew, Me.grdcolAmount, Me.grdcolKind, Me.grdcolPersonId, Me.colCostAmount})
        Me.grdviewportions.GridControl = Me.grdResult
        Me.grdviewportions.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CostAmount", Me.colCostAmount, "SUM"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PersonAmount", Me.grdcolAmount, "SUM")})
        Me.grdviewportions.Name = "grdviewportions"
        Me.grdviewportions.OptionsFind.AlwaysVisible = True
        Me.grdviewportions.OptionsFind.FindNullPrompt = "مقداری برای جستجو وارد کنید..."
        Me.grdviewportions.OptionsFind.ShowCloseButton = False
        Me.grdviewportions.OptionsNavigation.AutoFocusNewRow = True
        Me.grdviewportions.OptionsPrint.PrintFilterInfo = True
        Me.grdviewportions.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewportions.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewportions.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewportions.OptionsView.RowAutoHeight = True
        Me.grdviewportions.OptionsView.ShowFooter = True
        Me.grdviewportions.OptionsView.ShowGroupPanel = False
        Me.grdviewportions.ViewCaption = "جدول پرسنل"
        '
        'grdcolCostId
        '
        Me.grdcolCostId.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolCostId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolCostId.Caption = "عنوان هزینه"
        Me.grdcolCostId.FieldName = "Id"
        Me.grdcolCostId.Name = "grdcolCostId"
        Me.grdcolCostId.OptionsColumn.AllowEdit = False
        Me.grdcolCostId.OptionsColumn.AllowFocus = False
        Me.grdcolCostId.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdcolCostId.OptionsColumn.ReadOnly = True
        Me.grdcolCostId.Visible = True
        Me.grdcolCostId.VisibleIndex = 2
        Me.grdcolCostId.Width = 158
        '
        'grdcolDaysNumber
        '
        Me.grdcolDaysNumber.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolDaysNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdcolDaysNumber.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolDaysNumber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolDaysNumber.Caption = "تعداد روز"
        Me.grdcolDaysNumber.FieldName = "DaysNumber"
        Me.grdcolDaysNumber.MaxWidth = 50
        Me.grdcolDaysNumber.MinWidth = 50
        Me.grdcolDaysNumber.Name = "grdcolDaysNumber"
        Me.grdcolDaysNumber.OptionsColumn.AllowEdit = False
        Me.grdcolDaysNumber.OptionsColumn.AllowFocus = False
        Me.grdcolDaysNumber.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdcolDaysNumber.OptionsColumn.ReadOnly = True
        Me.grdcolDaysNumber.Width = 50
        '
        'grdcolUnitPersonCount
        '
        Me.grdcolUnitPersonCount.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolUnitPersonCount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdcolUnitPersonCount.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolUnitPersonCount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolUnitPersonCount.Caption = "تعداد"
        Me.grdcolUnitPersonCount.FieldName = "UnitPersonCount"
        Me.grdcolUnitPersonCount.MaxWidth = 50
        Me.grdcolUnitPersonCount.MinWidth = 50
        Me.grdcolUnitPersonCount.Name = "grdcolUnitPersonCount"
        Me.grdcolUnitPersonCount.OptionsColumn.AllowEdit = False
        Me.grdcolUnitPersonCount.OptionsColumn.AllowFocus = False
        Me.grdcolUnitPersonCount.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdcolUnitPersonCount.OptionsColumn.ReadOnly = True
        Me.grdcolUnitPersonCount.Width = 50
        '
        'colUnitIdnew
        '
        Me.colUnitIdnew.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitIdnew.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnitIdnew.Caption = "واحد"
        Me.colUnitIdnew.ColumnEdit = Me.RepositoryItemSearchLookUpEditUnits
        Me.colUnitIdnew.FieldName = "UnitId"
        Me.colUnitIdnew.MaxWidth = 300
        Me.colUnitIdnew.MinWidth = 50
        Me.colUnitIdnew.Name = "colUnitIdnew"
        Me.colUnitIdnew.OptionsColumn.AllowEdit = False
        Me.colUnitIdnew.OptionsColumn.AllowFocus = False
        Me.colUnitIdnew.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colUnitIdnew.OptionsColumn.ReadOnly = True
        Me.colUnitIdnew.Visible = True
        Me.colUnitIdnew.VisibleIndex = 0
        Me.colUnitIdnew.Width = 100
        '
        'RepositoryItemSearchLookUpEditUnits
        '
        Me.RepositoryItemSearchLookUpEditUnits.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditUnits.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditUnits.DisplayMember = "NameWithTitle"
        Me.RepositoryItemSearchLookUpEditUnits.Name = "RepositoryItemSearchLookUpEditUnits"
        Me.RepositoryItemSearchLookUpEditUnits.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditUnits.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'grdcolAmount
        '
        Me.grdcolAmount.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdcolAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolAmount.Caption = "مبلغ نهایی"
        Me.grdcolAmount.DisplayFormat.FormatString = "c0"
        Me.grdcolAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.grdcolAmount.FieldName = "PersonAmount"
        Me.grdcolAmount.MaxWidth = 150
        Me.grdcolAmount.MinWidth = 150
        Me.grdcolAmount.Name = "grdcolAmount"
        Me.grdcolAmount.OptionsColumn.AllowEdit = False
        Me.grdcolAmount.OptionsColumn.AllowFocus = False
        Me.grdcolAmount.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdcolAmount.OptionsColumn.ReadOnly = True
        Me.grdcolAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PersonAmount", "SUM={0:n0}")})
        Me.grdcolAmount.Visible = True
        Me.grdcolAmount.VisibleIndex = 4
        Me.grdcolAmount.Width = 150
        '
        'grdcolKind
        '
        Me.grdcolKind.FieldName = "CostKindTitle"
        Me.grdcolKind.Name = "grdcolKind"
        '
        'grdcolPersonId
        '
        Me.grdcolPersonId.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolPersonId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolPersonId.Caption = "پرسنل"
        Me.grdcolPersonId.ColumnEdit = Me.RepositoryItemSearchLookUpEditPersons
        Me.grdcolPersonId.FieldName = "PersonId"
        Me.grdcolPersonId.MaxWidth = 200
        Me.grdcolPersonId.MinWidth = 200
        Me.grdcolPersonId.Name = "grdcolPersonId"
        Me.grdcolPersonId.OptionsColumn.AllowEdit = False
        Me.grdcolPersonId.OptionsColumn.AllowFocus = False
        Me.grdcolPersonId.OptionsColumn.ReadOnly = True
        Me.grdcolPersonId.Visible = True
        Me.grdcolPersonId.VisibleIndex = 1
        Me.grdcolPersonId.Width = 200
        '
        'RepositoryItemSearchLookUpEditPersons
        '
        Me.RepositoryItemSearchLookUpEditPersons.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditPersons.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditPersons.DisplayMember = "PaymentOrPerson"
        Me.RepositoryItemSearchLookUpEditPersons.Name = "RepositoryItemSearchLookUpEditPersons"
        Me.RepositoryItemSearchLookUpEditPersons.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditPersons.View = Me.GridView2
        '
        'GridView2
        '
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colCostAmount
        '
        Me.colCostAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colCostAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colCostAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colCostAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCostAmount.Caption = "مبلغ کل"
        Me.colCostAmount.DisplayFormat.FormatString = "c0"
        Me.colCostAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCostAmount.FieldName = "CostAmount"
        Me.colCostAmount.MaxWidth = 200
        Me.colCostAmount.MinWidth = 150
        Me.colCostAmount.Name = "colCostAmount"
        Me.colCostAmount.OptionsColumn.AllowEdit = False
        Me.colCostAmount.OptionsColumn.AllowFocus = False
        Me.colCostAmount.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colCostAmount.Visible = True
        Me.colCostAmount.VisibleIndex = 3
        Me.colCostAmount.Width = 152
        '
        'PersianDatePicker2
        '
        Me.PersianDatePicker2.Appearance.BackColor = System.Drawing.Color.White
        Me.PersianDatePicker2.Appearance.Options.UseBackColor = True
        Me.PersianDatePicker2.EnterMoveNextControl = False
        Me.PersianDatePicker2.LoadEmpty = False
        Me.PersianDatePicker2.Location = New System.Drawing.Point(694, 34)
        Me.PersianDatePicker2.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker2.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker2.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker2.Name = "PersianDatePicker2"
        Me.PersianDatePicker2.ReadOnly = False
        Me.PersianDatePicker2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker2.Serial = "1234567890"
        Me.PersianDatePicker2.Size = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker2.TabIndex = 23
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(690, 489)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(287, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "انصراف"
        '
        'PersianDatePicker1
        '
        Me.PersianDatePicker1.Appearance.BackColor = System.Drawing.Color.White
        Me.PersianDatePicker1.Appearance.Options.UseBackColor = True
        Me.PersianDatePicker1.EnterMoveNextControl = False
        Me.PersianDatePicker1.LoadEmpty = False
        Me.PersianDatePicker1.Location = New System.Drawing.Point(835, 34)
        Me.PersianDatePicker1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker1.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker1.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker1.Name = "PersianDatePicker1"
        Me.PersianDatePicker1.ReadOnly = False
        Me.PersianDatePicker1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker1.Serial = "1234567890"
        Me.PersianDatePicker1.Size = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker1.TabIndex = 22
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup3, Me.LayoutControlItem5, Me.EmptySpaceItem3, Me.LayoutControlItem8, Me.LayoutControlItem1, Me.lciSameCostsAsOne, Me.lciGroupExpensesBy, Me.LayoutControlItem2, Me.lciGroupByUnit, Me.lciShowAsSummary, Me.LayoutControlItem4, Me.LayoutControlItem6})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(989, 539)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "تاریخ مالی"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem16, Me.LayoutControlItem14})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(678, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(291, 60)
        Me.LayoutControlGroup3.Text = "تاریخ گزارش"
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.PersianDatePicker2
        Me.LayoutControlItem16.CustomizationFormText = "از تاریخ"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(141, 34)
        Me.LayoutControlItem16.Text = "از تاریخ"
        Me.LayoutControlItem16.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(6, 13)
        Me.LayoutControlItem16.TextToControlDistance = 5
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.PersianDatePicker1
        Me.LayoutControlItem14.CustomizationFormText = "تا تاریخ"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(141, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(142, 34)
        Me.LayoutControlItem14.Text = "تا تاریخ"
        Me.LayoutControlItem14.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(7, 13)
        Me.LayoutControlItem14.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.grdResult
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "lciGrdResultAll"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(678, 519)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(678, 298)
        Me.EmptySpaceItem3.MaxSize = New System.Drawing.Size(291, 0)
        Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(291, 10)
        Me.EmptySpaceItem3.Name = "lciEmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(291, 179)
        Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnCalc
        Me.LayoutControlItem8.Location = New System.Drawing.Point(678, 214)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(291, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnClose
        Me.LayoutControlItem1.Location = New System.Drawing.Point(678, 477)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(291, 42)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'lciSameCostsAsOne
        '
        Me.lciSameCostsAsOne.Control = Me.chkSameCostsAsOne
        Me.lciSameCostsAsOne.Location = New System.Drawing.Point(832, 162)
        Me.lciSameCostsAsOne.Name = "lciSameCostsAsOne"
        Me.lciSameCostsAsOne.Size = New System.Drawing.Size(137, 24)
        Me.lciSameCostsAsOne.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSameCostsAsOne.TextVisible = False
        '
        'lciGroupExpensesBy
        '
        Me.lciGroupExpensesBy.Control = Me.cmbGroupExpensesBy
        Me.lciGroupExpensesBy.Enabled = False
        Me.lciGroupExpensesBy.Location = New System.Drawing.Point(678, 162)
        Me.lciGroupExpensesBy.Name = "lciGroupExpensesBy"
        Me.lciGroupExpensesBy.Size = New System.Drawing.Size(154, 24)
        Me.lciGroupExpensesBy.TextSize = New System.Drawing.Size(0, 0)
        Me.lciGroupExpensesBy.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.tsWithNoCharge
        Me.LayoutControlItem2.Location = New System.Drawing.Point(678, 186)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(291, 28)
        Me.LayoutControlItem2.Text = "شامل پرسنلی که هزینه خاصی در بازه هزینه را ندارند"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(131, 13)
        '
        'lciGroupByUnit
        '
        Me.lciGroupByUnit.Control = Me.chkGroupByUnit
        Me.lciGroupByUnit.Location = New System.Drawing.Point(678, 139)
        Me.lciGroupByUnit.Name = "lciGroupByUnit"
        Me.lciGroupByUnit.Size = New System.Drawing.Size(291, 23)
        Me.lciGroupByUnit.TextSize = New System.Drawing.Size(0, 0)
        Me.lciGroupByUnit.TextVisible = False
        '
        'lciShowAsSummary
        '
        Me.lciShowAsSummary.Control = Me.chkShowAsSummary
        Me.lciShowAsSummary.Location = New System.Drawing.Point(678, 116)
        Me.lciShowAsSummary.Name = "lciShowAsSummary"
        Me.lciShowAsSummary.Size = New System.Drawing.Size(291, 23)
        Me.lciShowAsSummary.TextSize = New System.Drawing.Size(0, 0)
        Me.lciShowAsSummary.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.MultiCostKindSelector1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(678, 60)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(0, 56)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(62, 56)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(291, 56)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "انتخاب عناوین هزینه"
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(58, 13)
        Me.LayoutControlItem4.TextToControlDistance = 5
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem6.Location = New System.Drawing.Point(678, 256)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(291, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'grdSummary
        '
        Me.grdSummary.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSummary.DataMember = "CostSummaryReportsDto"
        Me.grdSummary.DataSource = Me.dsSummary
        '
        'grdSummary.EmbeddedNavigator
        '
        Me.grdSummary.EmbeddedNavigator.Buttons.Append.Hint = "افزودن"
        Me.grdSummary.EmbeddedNavigator.Buttons.CancelEdit.Hint = "انصراف"
        Me.grdSummary.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdSummary.EmbeddedNavigator.Buttons.EndEdit.Hint = "ثبت"
        Me.grdSummary.EmbeddedNavigator.Buttons.First.Hint = "اولین"
        Me.grdSummary.EmbeddedNavigator.Buttons.Last.Hint = "آخرین"
        Me.grdSummary.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdSummary.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.grdSummary.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdSummary.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.grdSummary.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdSummary.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdSummary.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdSummary.Location = New System.Drawing.Point(24, 99)
        Me.grdSummary.MainView = Me.GridView1
        Me.grdSummary.Name = "grdSummary"
        Me.grdSummary.Size = New System.Drawing.Size(945, 295)
        Me.grdSummary.TabIndex = 24
        Me.grdSummary.UseEmbeddedNavigator = True
        Me.grdSummary.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'dsSummary
        '
        Me.dsSummary.DataSetName = "NewDataSet"
        Me.dsSummary.Tables.AddRange(New System.Data.DataTable() {Me.DataTable4})
        '
        'DataTable4
        '
        Me.DataTable4.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn31, Me.DataColumn32})
        Me.DataTable4.TableName = "CostSummaryReportsDto"
        '
        'DataColumn31
        '
        Me.DataColumn31.Caption = "واحد"
        Me.DataColumn31.ColumnName = "Unit"
        '
        'DataColumn32
        '
        Me.DataColumn32.Caption = "مبلغ هزینه"
        Me.DataColumn32.ColumnName = "CostAmount"
        Me.DataColumn32.DataType = GetType(Double)
        '
        'GridView1
        '
        Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnit, Me.colExpesne})
        Me.GridView1.GridControl = Me.grdSummary
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colUnit
        '
        Me.colUnit.AppearanceCell.Options.UseTextOptions = True
        Me.colUnit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnit.Caption = "واحد"
        Me.colUnit.FieldName = "Unit"
        Me.colUnit.Name = "colUnit"
        Me.colUnit.OptionsFilter.AllowFilter = False
        Me.colUnit.Visible = True
        Me.colUnit.VisibleIndex = 0
        Me.colUnit.Width = 190
        '
        'colExpesne
        '
        Me.colExpesne.AppearanceCell.Options.UseTextOptions = True
        Me.colExpesne.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colExpesne.Caption = "هزینه"
        Me.colExpesne.DisplayFormat.FormatString = "c0"
        Me.colExpesne.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colExpesne.FieldName = "CostAmount"
        Me.colExpesne.Name = "colExpesne"
        Me.colExpesne.OptionsFilter.AllowFilter = False
        Me.colExpesne.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CostAmount", "جمع کل={0:n0}")})
        Me.colExpesne.Visible = True
        Me.colExpesne.VisibleIndex = 1
        Me.colExpesne.Width = 165
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10})
        Me.DataTable1.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"UnitId"}, True)})
        Me.DataTable1.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn1}
        Me.DataTable1.TableName = "CostSummaryReportsDto"
        '
        'DataColumn1
        '
        Me.DataColumn1.AllowDBNull = False
        Me.DataColumn1.Caption = "واحد"
        Me.DataColumn1.ColumnName = "UnitId"
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "مبلغ هزینه"
        Me.DataColumn2.ColumnName = "CostAmount"
        Me.DataColumn2.DataType = GetType(Double)
        '
        'DataColumn3
        '
        Me.DataColumn3.Caption = "تعداد پرسنل حقوقی"
        Me.DataColumn3.ColumnName = "UnitPayrollPersonCount"
        Me.DataColumn3.DataType = GetType(Integer)
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "تعداد پرسنل دستمزدی"
        Me.DataColumn4.ColumnName = "UnitLaboryPersonCount"
        Me.DataColumn4.DataType = GetType(Integer)
        '
        'DataColumn5
        '
        Me.DataColumn5.Caption = "تعداد پرسنل پروژه ای"
        Me.DataColumn5.ColumnName = "UnitProjectPersonCount"
        Me.DataColumn5.DataType = GetType(Integer)
        '
        'DataColumn6
        '
        Me.DataColumn6.Caption = "تعداد پیمانکاران"
        Me.DataColumn6.ColumnName = "UnitContractorCount"
        Me.DataColumn6.DataType = GetType(Integer)
        '
        'DataColumn7
        '
        Me.DataColumn7.Caption = "تعداد مواد"
        Me.DataColumn7.ColumnName = "UnitMaterialCount"
        Me.DataColumn7.DataType = GetType(Integer)
        '
        'DataColumn8
        '
        Me.DataColumn8.Caption = "تعداد ماشین"
        Me.DataColumn8.ColumnName = "UnitDeviceCount"
        Me.DataColumn8.DataType = GetType(Integer)
        '
        'DataColumn9
        '
        Me.DataColumn9.Caption = "تعداد روزهای بازه هزینه"
        Me.DataColumn9.ColumnName = "PortionDaysNumber"
        Me.DataColumn9.DataType = GetType(Long)
        '
        'DataColumn10
        '
        Me.DataColumn10.Caption = "تعداد روزهای واحد"
        Me.DataColumn10.ColumnName = "CostDaysNumber"
        Me.DataColumn10.DataType = GetType(Long)
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "*.xlsx"
        Me.SaveFileDialog1.Filter = "Excel Files| *.xlsx"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "اکسل"
        Me.BarButtonItemExport2Excel.Id = 1
        Me.BarButtonItemExport2Excel.Name = "BarButtonItemExport2Excel"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(989, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 539)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(989, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 539)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(989, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 539)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "چاپ لیست"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'rptHazinehSahmeVahedha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(989, 539)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.grdSummary)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(790, 400)
        Me.Name = "rptHazinehSahmeVahedha"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گزارش هزینه های سهم واحدها"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.chkGroupByUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithNoCharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowAsSummary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGroupExpensesBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSameCostsAsOne.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewportions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSameCostsAsOne, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroupExpensesBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroupByUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciShowAsSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents dsSummary As System.Data.DataSet
    Friend WithEvents PersianDatePicker2 As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePicker1 As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grdSummary As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpesne As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataTable4 As System.Data.DataTable
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents grdResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewportions As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdcolCostId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdcolDaysNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdcolUnitPersonCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitIdnew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdcolAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdcolKind As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdcolPersonId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnCalc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemSearchLookUpEditUnits As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemSearchLookUpEditPersons As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents chkSameCostsAsOne As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciSameCostsAsOne As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbGroupExpensesBy As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciGroupExpensesBy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkShowAsSummary As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciShowAsSummary As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsWithNoCharge As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkGroupByUnit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciGroupByUnit As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colCostAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MultiCostKindSelector1 As Zenrerix.MultiCostKindSelector
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItemExport2Excel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DropDownButtonPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
End Class
