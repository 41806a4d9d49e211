Partial Class optContracts
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optContracts))
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.spnedtPeriodicServicesDays = New DevExpress.XtraEditors.SpinEdit()
        Me.CalcEditPaymentsAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.spnedtPaymentsNumber = New DevExpress.XtraEditors.SpinEdit()
        Me.chkHaveReminder = New DevExpress.XtraEditors.CheckEdit()
        Me.slueContractor = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJob = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.slueProject = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CalcEditAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.CostKindSelector1 = New Zenrerix.CostKindSelector()
        Me.PersianDatePickerEndDate = New PersianDatePicker.PersianDatePicker()
        Me.slueContractType = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.slueContractTypeView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCTId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCTTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCTMandatory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCTCostKindId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CalcEditCostAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerStartDate = New PersianDatePicker.PersianDatePicker()
        Me.txtTitle = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcgSrcAccount = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRefNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTransferDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTransfer = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lcgRecurringCost = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciCostAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnContractPeriodicServices = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDocuments = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMoreInfo = New DevExpress.XtraEditors.SimpleButton()
        Me.grdContracts = New DevExpress.XtraGrid.GridControl()
        Me.GridViewContracts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContractTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditContractTypeId = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContractorID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditContractor = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colHaveReminder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colProjectID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditProject = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPaymentsNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaymentsAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPeriodicServicesDays = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAssociatedExpenses = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciClose = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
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
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lciCostKindDoesNotSet = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPage1.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.spnedtPeriodicServicesDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditPaymentsAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtPaymentsNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHaveReminder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueContractor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueProject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueContractType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueContractTypeView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditCostAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgSrcAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTransferDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTransfer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgRecurringCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCostAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage2.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.grdContracts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewContracts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditContractTypeId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditContractor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditProject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.lciCostKindDoesNotSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.TabPane1)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(972, 430, 250, 350))
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1082, 585)
        Me.LayoutControl1.TabIndex = 2
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'TabPane1
        '
        Me.TabPane1.Controls.Add(Me.TabNavigationPage1)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage2)
        Me.TabPane1.Location = New System.Drawing.Point(4, 4)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage1, Me.TabNavigationPage2})
        Me.TabPane1.RegularSize = New System.Drawing.Size(1074, 535)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage2
        Me.TabPane1.Size = New System.Drawing.Size(1074, 535)
        Me.TabPane1.TabIndex = 97
        Me.TabPane1.Text = "TabPane1"
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.Caption = "تعریف قرارداد"
        Me.TabNavigationPage1.Controls.Add(Me.LayoutControl3)
        Me.TabNavigationPage1.Name = "tnpAdd"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(1056, 490)
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.LabelControl1)
        Me.LayoutControl3.Controls.Add(Me.spnedtPeriodicServicesDays)
        Me.LayoutControl3.Controls.Add(Me.CalcEditPaymentsAmount)
        Me.LayoutControl3.Controls.Add(Me.spnedtPaymentsNumber)
        Me.LayoutControl3.Controls.Add(Me.chkHaveReminder)
        Me.LayoutControl3.Controls.Add(Me.slueContractor)
        Me.LayoutControl3.Controls.Add(Me.slueProject)
        Me.LayoutControl3.Controls.Add(Me.CalcEditAmount)
        Me.LayoutControl3.Controls.Add(Me.CostKindSelector1)
        Me.LayoutControl3.Controls.Add(Me.PersianDatePickerEndDate)
        Me.LayoutControl3.Controls.Add(Me.slueContractType)
        Me.LayoutControl3.Controls.Add(Me.CalcEditCostAmount)
        Me.LayoutControl3.Controls.Add(Me.btnAdd)
        Me.LayoutControl3.Controls.Add(Me.PersianDatePickerStartDate)
        Me.LayoutControl3.Controls.Add(Me.txtTitle)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControl3.Size = New System.Drawing.Size(1056, 490)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'spnedtPeriodicServicesDays
        '
        Me.spnedtPeriodicServicesDays.EditValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.spnedtPeriodicServicesDays.Location = New System.Drawing.Point(364, 246)
        Me.spnedtPeriodicServicesDays.Name = "spnedtPeriodicServicesDays"
        Me.spnedtPeriodicServicesDays.Properties.Appearance.Options.UseTextOptions = True
        Me.spnedtPeriodicServicesDays.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.spnedtPeriodicServicesDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.spnedtPeriodicServicesDays.Properties.MaxValue = New Decimal(New Integer() {365, 0, 0, 0})
        Me.spnedtPeriodicServicesDays.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnedtPeriodicServicesDays.Size = New System.Drawing.Size(259, 20)
        Me.spnedtPeriodicServicesDays.StyleController = Me.LayoutControl3
        Me.spnedtPeriodicServicesDays.TabIndex = 105
        '
        'CalcEditPaymentsAmount
        '
        Me.CalcEditPaymentsAmount.Location = New System.Drawing.Point(364, 130)
        Me.CalcEditPaymentsAmount.Name = "CalcEditPaymentsAmount"
        Me.CalcEditPaymentsAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditPaymentsAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditPaymentsAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CalcEditPaymentsAmount.Properties.Mask.EditMask = "###,###,###,###,###"
        Me.CalcEditPaymentsAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditPaymentsAmount.Properties.MaxLength = 10
        Me.CalcEditPaymentsAmount.Size = New System.Drawing.Size(259, 20)
        Me.CalcEditPaymentsAmount.StyleController = Me.LayoutControl3
        Me.CalcEditPaymentsAmount.TabIndex = 101
        '
        'spnedtPaymentsNumber
        '
        Me.spnedtPaymentsNumber.EditValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.spnedtPaymentsNumber.Location = New System.Drawing.Point(364, 106)
        Me.spnedtPaymentsNumber.Name = "spnedtPaymentsNumber"
        Me.spnedtPaymentsNumber.Properties.Appearance.Options.UseTextOptions = True
        Me.spnedtPaymentsNumber.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.spnedtPaymentsNumber.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.spnedtPaymentsNumber.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spnedtPaymentsNumber.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnedtPaymentsNumber.Size = New System.Drawing.Size(259, 20)
        Me.spnedtPaymentsNumber.StyleController = Me.LayoutControl3
        Me.spnedtPaymentsNumber.TabIndex = 104
        '
        'chkHaveReminder
        '
        Me.chkHaveReminder.EditValue = True
        Me.chkHaveReminder.Location = New System.Drawing.Point(364, 294)
        Me.chkHaveReminder.Name = "chkHaveReminder"
        Me.chkHaveReminder.Properties.Caption = "یادآور"
        Me.chkHaveReminder.Size = New System.Drawing.Size(259, 19)
        Me.chkHaveReminder.StyleController = Me.LayoutControl3
        Me.chkHaveReminder.TabIndex = 103
        '
        'slueContractor
        '
        Me.slueContractor.Location = New System.Drawing.Point(364, 222)
        Me.slueContractor.Name = "slueContractor"
        Me.slueContractor.Properties.ActionButtonIndex = 1
        Me.slueContractor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.slueContractor.Properties.DisplayMember = "Name"
        Me.slueContractor.Properties.NullText = ""
        Me.slueContractor.Properties.ValueMember = "ID"
        Me.slueContractor.Properties.View = Me.GridView2
        Me.slueContractor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.slueContractor.Size = New System.Drawing.Size(259, 20)
        Me.slueContractor.StyleController = Me.LayoutControl3
        Me.slueContractor.TabIndex = 94
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "تعیین کنید"
        Me.DxValidationProvider1.SetValidationRule(Me.slueContractor, ConditionValidationRule1)
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.colName, Me.colJob})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "grdLookUpEdit1View"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colJob, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn5
        '
        Me.GridColumn5.FieldName = "ID"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'colName
        '
        Me.colName.AppearanceCell.Options.UseTextOptions = True
        Me.colName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colName.AppearanceHeader.Options.UseTextOptions = True
        Me.colName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colName.Caption = "نام"
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        '
        'colJob
        '
        Me.colJob.Caption = "نوع کار"
        Me.colJob.FieldName = "Job"
        Me.colJob.Name = "colJob"
        Me.colJob.Visible = True
        Me.colJob.VisibleIndex = 1
        '
        'slueProject
        '
        Me.slueProject.Location = New System.Drawing.Point(364, 270)
        Me.slueProject.Name = "slueProject"
        Me.slueProject.Properties.ActionButtonIndex = 1
        Me.slueProject.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.slueProject.Properties.DisplayMember = "Title"
        Me.slueProject.Properties.NullText = ""
        Me.slueProject.Properties.ValueMember = "ID"
        Me.slueProject.Properties.View = Me.GridView3
        Me.slueProject.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.slueProject.Size = New System.Drawing.Size(259, 20)
        Me.slueProject.StyleController = Me.LayoutControl3
        Me.slueProject.TabIndex = 94
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn10, Me.GridColumn11})
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridLookUpEdit1View"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.OptionsView.ShowIndicator = False
        Me.GridView3.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn11, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn9
        '
        Me.GridColumn9.FieldName = "ID"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "نام"
        Me.GridColumn10.FieldName = "Title"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 0
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "نوع کار"
        Me.GridColumn11.FieldName = "Note"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        '
        'CalcEditAmount
        '
        Me.CalcEditAmount.Location = New System.Drawing.Point(364, 82)
        Me.CalcEditAmount.Name = "CalcEditAmount"
        Me.CalcEditAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CalcEditAmount.Properties.Mask.EditMask = "###,###,###,###,###"
        Me.CalcEditAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditAmount.Properties.MaxLength = 10
        Me.CalcEditAmount.Size = New System.Drawing.Size(259, 20)
        Me.CalcEditAmount.StyleController = Me.LayoutControl3
        Me.CalcEditAmount.TabIndex = 100
        '
        'CostKindSelector1
        '
        Me.CostKindSelector1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CostKindSelector1.Appearance.Options.UseFont = True
        Me.CostKindSelector1.CanClear = False
        Me.CostKindSelector1.CanManage = False
        Me.CostKindSelector1.EditValue = 0
        Me.CostKindSelector1.Location = New System.Drawing.Point(364, 376)
        Me.CostKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.CostKindSelector1.Name = "CostKindSelector1"
        Me.CostKindSelector1.ReadOnly = True
        Me.CostKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CostKindSelector1.Size = New System.Drawing.Size(259, 28)
        Me.CostKindSelector1.TabIndex = 101
        '
        'PersianDatePickerEndDate
        '
        Me.PersianDatePickerEndDate.EnterMoveNextControl = False
        Me.PersianDatePickerEndDate.LoadEmpty = False
        Me.PersianDatePickerEndDate.Location = New System.Drawing.Point(364, 188)
        Me.PersianDatePickerEndDate.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePickerEndDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerEndDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerEndDate.Name = "PersianDatePickerEndDate"
        Me.PersianDatePickerEndDate.ReadOnly = False
        Me.PersianDatePickerEndDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerEndDate.Serial = "46846000000000"
        Me.PersianDatePickerEndDate.Size = New System.Drawing.Size(259, 30)
        Me.PersianDatePickerEndDate.TabIndex = 94
        '
        'slueContractType
        '
        Me.slueContractType.Location = New System.Drawing.Point(364, 34)
        Me.slueContractType.Name = "slueContractType"
        Me.slueContractType.Properties.ActionButtonIndex = 1
        Me.slueContractType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.slueContractType.Properties.DisplayMember = "Title"
        Me.slueContractType.Properties.NullText = ""
        Me.slueContractType.Properties.ValueMember = "ID"
        Me.slueContractType.Properties.View = Me.slueContractTypeView
        Me.slueContractType.Size = New System.Drawing.Size(259, 20)
        Me.slueContractType.StyleController = Me.LayoutControl3
        Me.slueContractType.TabIndex = 100
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "تعیین کنید"
        Me.DxValidationProvider1.SetValidationRule(Me.slueContractType, ConditionValidationRule2)
        '
        'slueContractTypeView
        '
        Me.slueContractTypeView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCTId, Me.colCTTitle, Me.colCTMandatory, Me.colCTCostKindId})
        Me.slueContractTypeView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.slueContractTypeView.Name = "slueContractTypeView"
        Me.slueContractTypeView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.slueContractTypeView.OptionsView.ShowGroupPanel = False
        '
        'colCTId
        '
        Me.colCTId.Caption = "ID"
        Me.colCTId.FieldName = "ID"
        Me.colCTId.Name = "colCTId"
        '
        'colCTTitle
        '
        Me.colCTTitle.Caption = "نام"
        Me.colCTTitle.FieldName = "Title"
        Me.colCTTitle.Name = "colCTTitle"
        Me.colCTTitle.Visible = True
        Me.colCTTitle.VisibleIndex = 0
        '
        'colCTMandatory
        '
        Me.colCTMandatory.Caption = "تعیین کنید"
        Me.colCTMandatory.FieldName = "HaveReminder"
        Me.colCTMandatory.Name = "colCTMandatory"
        Me.colCTMandatory.Visible = True
        Me.colCTMandatory.VisibleIndex = 1
        '
        'colCTCostKindId
        '
        Me.colCTCostKindId.Caption = "CostKindId"
        Me.colCTCostKindId.FieldName = "CostKindId"
        Me.colCTCostKindId.Name = "colCTCostKindId"
        '
        'CalcEditCostAmount
        '
        Me.CalcEditCostAmount.Location = New System.Drawing.Point(364, 408)
        Me.CalcEditCostAmount.Name = "CalcEditCostAmount"
        Me.CalcEditCostAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditCostAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditCostAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.CalcEditCostAmount.Properties.Mask.EditMask = "###,###,###,###,###"
        Me.CalcEditCostAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditCostAmount.Properties.MaxLength = 10
        Me.CalcEditCostAmount.Size = New System.Drawing.Size(259, 20)
        Me.CalcEditCostAmount.StyleController = Me.LayoutControl3
        Me.CalcEditCostAmount.TabIndex = 99
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.Location = New System.Drawing.Point(352, 444)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(385, 38)
        Me.btnAdd.StyleController = Me.LayoutControl3
        Me.btnAdd.TabIndex = 10
        Me.btnAdd.Text = "ثبت قرارداد"
        '
        'PersianDatePickerStartDate
        '
        Me.PersianDatePickerStartDate.EnterMoveNextControl = False
        Me.PersianDatePickerStartDate.LoadEmpty = False
        Me.PersianDatePickerStartDate.Location = New System.Drawing.Point(364, 154)
        Me.PersianDatePickerStartDate.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePickerStartDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerStartDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerStartDate.Name = "PersianDatePickerStartDate"
        Me.PersianDatePickerStartDate.ReadOnly = False
        Me.PersianDatePickerStartDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerStartDate.Serial = "46846000000000"
        Me.PersianDatePickerStartDate.Size = New System.Drawing.Size(259, 30)
        Me.PersianDatePickerStartDate.TabIndex = 57
        '
        'txtTitle
        '
        Me.txtTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitle.EditValue = ""
        Me.txtTitle.Location = New System.Drawing.Point(364, 58)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTitle.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTitle.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTitle.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTitle.Properties.NullValuePrompt = "  دلخواه"
        Me.txtTitle.Properties.NullValuePromptShowForEmptyValue = True
        Me.txtTitle.Size = New System.Drawing.Size(259, 20)
        Me.txtTitle.StyleController = Me.LayoutControl3
        Me.txtTitle.TabIndex = 59
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "تعیین کنید"
        Me.DxValidationProvider1.SetValidationRule(Me.txtTitle, ConditionValidationRule3)
        Me.txtTitle.Visible = False
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcgSrcAccount, Me.lciTransfer, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.lcgRecurringCost, Me.EmptySpaceItem5, Me.lciCostKindDoesNotSet})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(17, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1039, 496)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'lcgSrcAccount
        '
        Me.lcgSrcAccount.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.lciRefNo, Me.lciTransferDate, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem17, Me.LayoutControlItem8, Me.LayoutControlItem18})
        Me.lcgSrcAccount.Location = New System.Drawing.Point(331, 0)
        Me.lcgSrcAccount.Name = "lcgSrcAccount"
        Me.lcgSrcAccount.Size = New System.Drawing.Size(389, 325)
        Me.lcgSrcAccount.Text = "قرارداد"
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem7.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem7.Control = Me.slueContractType
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(365, 24)
        Me.LayoutControlItem7.Text = "نوع قرارداد"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciRefNo
        '
        Me.lciRefNo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRefNo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRefNo.Control = Me.txtTitle
        Me.lciRefNo.Location = New System.Drawing.Point(0, 24)
        Me.lciRefNo.Name = "lciRefNo"
        Me.lciRefNo.Size = New System.Drawing.Size(365, 24)
        Me.lciRefNo.Text = "شرح"
        Me.lciRefNo.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciTransferDate
        '
        Me.lciTransferDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciTransferDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciTransferDate.Control = Me.PersianDatePickerStartDate
        Me.lciTransferDate.Location = New System.Drawing.Point(0, 120)
        Me.lciTransferDate.Name = "lciTransferDate"
        Me.lciTransferDate.Size = New System.Drawing.Size(365, 34)
        Me.lciTransferDate.Text = "تاریخ شروع"
        Me.lciTransferDate.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.PersianDatePickerEndDate
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 154)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(365, 34)
        Me.LayoutControlItem3.Text = "تاریخ پایان"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.CalcEditAmount
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(365, 24)
        Me.LayoutControlItem4.Text = "مبلغ قرارداد"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem14.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem14.Control = Me.slueProject
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 236)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(365, 24)
        Me.LayoutControlItem14.Text = "پروژه"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem15.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem15.Control = Me.slueContractor
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 188)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(365, 24)
        Me.LayoutControlItem15.Text = "پیمانکار"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.chkHaveReminder
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 260)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(365, 23)
        Me.LayoutControlItem16.Text = "یادآوری سررسید"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem17.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem17.Control = Me.spnedtPaymentsNumber
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(365, 24)
        Me.LayoutControlItem17.Text = "تعداد اقساط"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem8.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem8.Control = Me.CalcEditPaymentsAmount
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(365, 24)
        Me.LayoutControlItem8.Text = "مبلغ اقساط"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem18.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem18.Control = Me.spnedtPeriodicServicesDays
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 212)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(365, 24)
        Me.LayoutControlItem18.Text = "خدمات دوره ای"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(99, 13)
        '
        'lciTransfer
        '
        Me.lciTransfer.Control = Me.btnAdd
        Me.lciTransfer.Location = New System.Drawing.Point(331, 440)
        Me.lciTransfer.Name = "lciTransfer"
        Me.lciTransfer.Size = New System.Drawing.Size(389, 42)
        Me.lciTransfer.TextSize = New System.Drawing.Size(0, 0)
        Me.lciTransfer.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(720, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(315, 492)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(331, 492)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'lcgRecurringCost
        '
        Me.lcgRecurringCost.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciCostAmount, Me.LayoutControlItem12})
        Me.lcgRecurringCost.Location = New System.Drawing.Point(331, 342)
        Me.lcgRecurringCost.Name = "lcgRecurringCost"
        Me.lcgRecurringCost.Size = New System.Drawing.Size(389, 98)
        Me.lcgRecurringCost.Text = "هزینه تکرار شونده"
        '
        'lciCostAmount
        '
        Me.lciCostAmount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCostAmount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCostAmount.Control = Me.CalcEditCostAmount
        Me.lciCostAmount.Location = New System.Drawing.Point(0, 32)
        Me.lciCostAmount.Name = "lciCostAmount"
        Me.lciCostAmount.Size = New System.Drawing.Size(365, 24)
        Me.lciCostAmount.Text = "مبلغ هزینه"
        Me.lciCostAmount.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem12.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem12.Control = Me.CostKindSelector1
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem12.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(156, 32)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(365, 32)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.Text = "طرف حساب"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(99, 13)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(331, 482)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(389, 10)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "فهرست قراردادها و خدمات دوره ای"
        Me.TabNavigationPage2.Controls.Add(Me.LayoutControl2)
        Me.TabNavigationPage2.Name = "tnpList"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(1056, 490)
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.btnContractPeriodicServices)
        Me.LayoutControl2.Controls.Add(Me.btnDocuments)
        Me.LayoutControl2.Controls.Add(Me.btnMoreInfo)
        Me.LayoutControl2.Controls.Add(Me.grdContracts)
        Me.LayoutControl2.Controls.Add(Me.btnEdit)
        Me.LayoutControl2.Controls.Add(Me.btnAssociatedExpenses)
        Me.LayoutControl2.Controls.Add(Me.btnDelete)
        Me.LayoutControl2.Controls.Add(Me.btnPrint)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(1056, 490)
        Me.LayoutControl2.TabIndex = 4
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'btnContractPeriodicServices
        '
        Me.btnContractPeriodicServices.Appearance.Options.UseTextOptions = True
        Me.btnContractPeriodicServices.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnContractPeriodicServices.Image = CType(resources.GetObject("btnContractPeriodicServices.Image"), System.Drawing.Image)
        Me.btnContractPeriodicServices.Location = New System.Drawing.Point(849, 450)
        Me.btnContractPeriodicServices.Margin = New System.Windows.Forms.Padding(2)
        Me.btnContractPeriodicServices.Name = "btnContractPeriodicServices"
        Me.btnContractPeriodicServices.Size = New System.Drawing.Size(124, 38)
        Me.btnContractPeriodicServices.StyleController = Me.LayoutControl2
        Me.btnContractPeriodicServices.TabIndex = 94
        Me.btnContractPeriodicServices.Text = "خدمات دوره ای"
        Me.btnContractPeriodicServices.ToolTip = "فاکتور"
        '
        'btnDocuments
        '
        Me.btnDocuments.Appearance.Options.UseTextOptions = True
        Me.btnDocuments.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDocuments.Image = CType(resources.GetObject("btnDocuments.Image"), System.Drawing.Image)
        Me.btnDocuments.Location = New System.Drawing.Point(757, 450)
        Me.btnDocuments.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDocuments.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDocuments.Name = "btnDocuments"
        Me.btnDocuments.Size = New System.Drawing.Size(88, 38)
        Me.btnDocuments.StyleController = Me.LayoutControl2
        Me.btnDocuments.TabIndex = 94
        Me.btnDocuments.Text = "پیوست ها"
        Me.btnDocuments.ToolTip = "فهرست فاکتورها"
        '
        'btnMoreInfo
        '
        Me.btnMoreInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMoreInfo.Appearance.Options.UseTextOptions = True
        Me.btnMoreInfo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnMoreInfo.Image = CType(resources.GetObject("btnMoreInfo.Image"), System.Drawing.Image)
        Me.btnMoreInfo.Location = New System.Drawing.Point(510, 450)
        Me.btnMoreInfo.Name = "btnMoreInfo"
        Me.btnMoreInfo.Size = New System.Drawing.Size(119, 38)
        Me.btnMoreInfo.StyleController = Me.LayoutControl2
        Me.btnMoreInfo.TabIndex = 94
        Me.btnMoreInfo.Text = "مشخصات بیشتر"
        '
        'grdContracts
        '
        Me.grdContracts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdContracts.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdContracts.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdContracts.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdContracts.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdContracts.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdContracts.EmbeddedNavigator.TextStringFormat = "ردیف {0} از {1}"
        Me.grdContracts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdContracts.Location = New System.Drawing.Point(2, 2)
        Me.grdContracts.MainView = Me.GridViewContracts
        Me.grdContracts.Name = "grdContracts"
        Me.grdContracts.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemSearchLookUpEditContractTypeId, Me.RepositoryItemSearchLookUpEditContractor, Me.RepositoryItemSearchLookUpEditProject})
        Me.grdContracts.Size = New System.Drawing.Size(1052, 444)
        Me.grdContracts.TabIndex = 3
        Me.grdContracts.UseEmbeddedNavigator = True
        Me.grdContracts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewContracts})
        '
        'GridViewContracts
        '
        Me.GridViewContracts.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.GridViewContracts.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewContracts.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridViewContracts.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridViewContracts.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridViewContracts.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewContracts.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridViewContracts.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewContracts.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridViewContracts.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewContracts.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridViewContracts.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridViewContracts.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewContracts.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewContracts.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridViewContracts.AppearancePrint.Row.Options.UseFont = True
        Me.GridViewContracts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colContractTypeID, Me.colTitle, Me.colStartDate, Me.colEndDate, Me.colAmount, Me.colContractorID, Me.colHaveReminder, Me.colProjectID, Me.colPaymentsNumber, Me.colPaymentsAmount, Me.colPeriodicServicesDays})
        Me.GridViewContracts.GridControl = Me.grdContracts
        Me.GridViewContracts.GroupPanelText = "گروه بندی بر اساس"
        Me.GridViewContracts.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Id", Me.colTitle, "")})
        Me.GridViewContracts.Name = "GridViewContracts"
        Me.GridViewContracts.OptionsFind.FindNullPrompt = "جستجوی جاری"
        Me.GridViewContracts.OptionsFind.ShowCloseButton = False
        Me.GridViewContracts.OptionsPrint.PrintFilterInfo = True
        Me.GridViewContracts.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewContracts.OptionsView.ColumnAutoWidth = False
        Me.GridViewContracts.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewContracts.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewContracts.OptionsView.RowAutoHeight = True
        Me.GridViewContracts.OptionsView.ShowFooter = True
        Me.GridViewContracts.OptionsView.ShowGroupPanel = False
        '
        'colId
        '
        Me.colId.AppearanceCell.Options.UseTextOptions = True
        Me.colId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colId.Caption = "شناسه"
        Me.colId.FieldName = "ID"
        Me.colId.MaxWidth = 60
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.AllowEdit = False
        Me.colId.OptionsColumn.AllowFocus = False
        Me.colId.OptionsColumn.ReadOnly = True
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        Me.colId.Width = 50
        '
        'colContractTypeID
        '
        Me.colContractTypeID.AppearanceHeader.Options.UseTextOptions = True
        Me.colContractTypeID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colContractTypeID.Caption = "نوع قرارداد"
        Me.colContractTypeID.ColumnEdit = Me.RepositoryItemSearchLookUpEditContractTypeId
        Me.colContractTypeID.FieldName = "ContractTypeID"
        Me.colContractTypeID.MinWidth = 50
        Me.colContractTypeID.Name = "colContractTypeID"
        Me.colContractTypeID.OptionsColumn.AllowEdit = False
        Me.colContractTypeID.OptionsColumn.AllowFocus = False
        Me.colContractTypeID.OptionsColumn.ReadOnly = True
        Me.colContractTypeID.Visible = True
        Me.colContractTypeID.VisibleIndex = 1
        Me.colContractTypeID.Width = 134
        '
        'RepositoryItemSearchLookUpEditContractTypeId
        '
        Me.RepositoryItemSearchLookUpEditContractTypeId.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditContractTypeId.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemSearchLookUpEditContractTypeId.DisplayMember = "Title"
        Me.RepositoryItemSearchLookUpEditContractTypeId.Name = "RepositoryItemSearchLookUpEditContractTypeId"
        Me.RepositoryItemSearchLookUpEditContractTypeId.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEditContractTypeId.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEditContractTypeIdView"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colTitle
        '
        Me.colTitle.AppearanceCell.Options.UseTextOptions = True
        Me.colTitle.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.colTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTitle.Caption = "شرح"
        Me.colTitle.FieldName = "Title"
        Me.colTitle.MinWidth = 70
        Me.colTitle.Name = "colTitle"
        Me.colTitle.OptionsColumn.AllowEdit = False
        Me.colTitle.OptionsColumn.AllowFocus = False
        Me.colTitle.OptionsColumn.ReadOnly = True
        Me.colTitle.Visible = True
        Me.colTitle.VisibleIndex = 2
        Me.colTitle.Width = 79
        '
        'colStartDate
        '
        Me.colStartDate.AppearanceCell.Options.UseTextOptions = True
        Me.colStartDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStartDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colStartDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStartDate.Caption = "تاریخ شروع"
        Me.colStartDate.FieldName = "StartDate"
        Me.colStartDate.MaxWidth = 90
        Me.colStartDate.MinWidth = 78
        Me.colStartDate.Name = "colStartDate"
        Me.colStartDate.OptionsColumn.AllowEdit = False
        Me.colStartDate.OptionsColumn.AllowFocus = False
        Me.colStartDate.OptionsColumn.ReadOnly = True
        Me.colStartDate.Visible = True
        Me.colStartDate.VisibleIndex = 6
        Me.colStartDate.Width = 78
        '
        'colEndDate
        '
        Me.colEndDate.AppearanceCell.Options.UseTextOptions = True
        Me.colEndDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colEndDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colEndDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEndDate.Caption = "تاریخ پایان"
        Me.colEndDate.FieldName = "EndDate"
        Me.colEndDate.MaxWidth = 90
        Me.colEndDate.MinWidth = 78
        Me.colEndDate.Name = "colEndDate"
        Me.colEndDate.OptionsColumn.AllowEdit = False
        Me.colEndDate.OptionsColumn.AllowFocus = False
        Me.colEndDate.OptionsColumn.ReadOnly = True
        Me.colEndDate.Visible = True
        Me.colEndDate.VisibleIndex = 7
        Me.colEndDate.Width = 78
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "مبلغ قرارداد"
        Me.colAmount.DisplayFormat.FormatString = "{0:N0}"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowFocus = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0:N0}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 3
        '
        'colContractorID
        '
        Me.colContractorID.AppearanceHeader.Options.UseTextOptions = True
        Me.colContractorID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colContractorID.Caption = "پیمانکار"
        Me.colContractorID.ColumnEdit = Me.RepositoryItemSearchLookUpEditContractor
        Me.colContractorID.FieldName = "ContractorID"
        Me.colContractorID.Name = "colContractorID"
        Me.colContractorID.OptionsColumn.AllowEdit = False
        Me.colContractorID.OptionsColumn.AllowFocus = False
        Me.colContractorID.OptionsColumn.ReadOnly = True
        Me.colContractorID.Visible = True
        Me.colContractorID.VisibleIndex = 8
        '
        'RepositoryItemSearchLookUpEditContractor
        '
        Me.RepositoryItemSearchLookUpEditContractor.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditContractor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemSearchLookUpEditContractor.DisplayMember = "Name"
        Me.RepositoryItemSearchLookUpEditContractor.Name = "RepositoryItemSearchLookUpEditContractor"
        Me.RepositoryItemSearchLookUpEditContractor.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEditContractor.View = Me.GridView1
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "RepositoryItemSearchLookUpEditContractor"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colHaveReminder
        '
        Me.colHaveReminder.AppearanceHeader.Options.UseTextOptions = True
        Me.colHaveReminder.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHaveReminder.Caption = "تعیین کنید"
        Me.colHaveReminder.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colHaveReminder.FieldName = "HaveReminder"
        Me.colHaveReminder.MaxWidth = 120
        Me.colHaveReminder.MinWidth = 120
        Me.colHaveReminder.Name = "colHaveReminder"
        Me.colHaveReminder.OptionsColumn.AllowEdit = False
        Me.colHaveReminder.OptionsColumn.AllowFocus = False
        Me.colHaveReminder.OptionsColumn.ReadOnly = True
        Me.colHaveReminder.Visible = True
        Me.colHaveReminder.VisibleIndex = 11
        Me.colHaveReminder.Width = 120
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'colProjectID
        '
        Me.colProjectID.AppearanceCell.Options.UseTextOptions = True
        Me.colProjectID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colProjectID.AppearanceHeader.Options.UseTextOptions = True
        Me.colProjectID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colProjectID.Caption = "پروژه"
        Me.colProjectID.ColumnEdit = Me.RepositoryItemSearchLookUpEditProject
        Me.colProjectID.FieldName = "ProjectID"
        Me.colProjectID.MinWidth = 70
        Me.colProjectID.Name = "colProjectID"
        Me.colProjectID.OptionsColumn.AllowEdit = False
        Me.colProjectID.OptionsColumn.AllowFocus = False
        Me.colProjectID.OptionsColumn.ReadOnly = True
        Me.colProjectID.Visible = True
        Me.colProjectID.VisibleIndex = 10
        Me.colProjectID.Width = 70
        '
        'RepositoryItemSearchLookUpEditProject
        '
        Me.RepositoryItemSearchLookUpEditProject.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditProject.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemSearchLookUpEditProject.DisplayMember = "Title"
        Me.RepositoryItemSearchLookUpEditProject.Name = "RepositoryItemSearchLookUpEditProject"
        Me.RepositoryItemSearchLookUpEditProject.NullText = ""
        Me.RepositoryItemSearchLookUpEditProject.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEditProject.View = Me.GridView4
        '
        'GridView4
        '
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.Name = "RepositoryItemSearchLookUpEditProjectView"
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'colPaymentsNumber
        '
        Me.colPaymentsNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colPaymentsNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPaymentsNumber.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaymentsNumber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaymentsNumber.Caption = "تعداد اقساط"
        Me.colPaymentsNumber.FieldName = "PaymentsNumber"
        Me.colPaymentsNumber.Name = "colPaymentsNumber"
        Me.colPaymentsNumber.OptionsColumn.AllowEdit = False
        Me.colPaymentsNumber.OptionsColumn.AllowFocus = False
        Me.colPaymentsNumber.OptionsColumn.ReadOnly = True
        Me.colPaymentsNumber.Visible = True
        Me.colPaymentsNumber.VisibleIndex = 4
        '
        'colPaymentsAmount
        '
        Me.colPaymentsAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colPaymentsAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPaymentsAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaymentsAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaymentsAmount.Caption = "مبلغ اقساط"
        Me.colPaymentsAmount.DisplayFormat.FormatString = "{0:N0}"
        Me.colPaymentsAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPaymentsAmount.FieldName = "PaymentsAmount"
        Me.colPaymentsAmount.Name = "colPaymentsAmount"
        Me.colPaymentsAmount.OptionsColumn.AllowEdit = False
        Me.colPaymentsAmount.OptionsColumn.AllowFocus = False
        Me.colPaymentsAmount.OptionsColumn.ReadOnly = True
        Me.colPaymentsAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PaymentsAmount", "{0:N0}")})
        Me.colPaymentsAmount.Visible = True
        Me.colPaymentsAmount.VisibleIndex = 5
        '
        'colPeriodicServicesDays
        '
        Me.colPeriodicServicesDays.AppearanceCell.Options.UseTextOptions = True
        Me.colPeriodicServicesDays.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPeriodicServicesDays.AppearanceHeader.Options.UseTextOptions = True
        Me.colPeriodicServicesDays.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPeriodicServicesDays.Caption = "خدمات دوره ای"
        Me.colPeriodicServicesDays.FieldName = "PeriodicServicesDays"
        Me.colPeriodicServicesDays.MinWidth = 120
        Me.colPeriodicServicesDays.Name = "colPeriodicServicesDays"
        Me.colPeriodicServicesDays.OptionsColumn.AllowEdit = False
        Me.colPeriodicServicesDays.OptionsColumn.AllowFocus = False
        Me.colPeriodicServicesDays.OptionsColumn.ReadOnly = True
        Me.colPeriodicServicesDays.Visible = True
        Me.colPeriodicServicesDays.VisibleIndex = 9
        Me.colPeriodicServicesDays.Width = 120
        '
        'btnEdit
        '
        Me.btnEdit.Appearance.Options.UseTextOptions = True
        Me.btnEdit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.Location = New System.Drawing.Point(977, 450)
        Me.btnEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEdit.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(77, 38)
        Me.btnEdit.StyleController = Me.LayoutControl2
        Me.btnEdit.TabIndex = 94
        Me.btnEdit.Text = "ویرایش"
        Me.btnEdit.ToolTip = "ویرایش"
        '
        'btnAssociatedExpenses
        '
        Me.btnAssociatedExpenses.Appearance.Options.UseTextOptions = True
        Me.btnAssociatedExpenses.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAssociatedExpenses.Image = CType(resources.GetObject("btnAssociatedExpenses.Image"), System.Drawing.Image)
        Me.btnAssociatedExpenses.Location = New System.Drawing.Point(633, 450)
        Me.btnAssociatedExpenses.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAssociatedExpenses.Name = "btnAssociatedExpenses"
        Me.btnAssociatedExpenses.Size = New System.Drawing.Size(120, 38)
        Me.btnAssociatedExpenses.StyleController = Me.LayoutControl2
        Me.btnAssociatedExpenses.TabIndex = 66
        Me.btnAssociatedExpenses.Text = "هزینه های مرتبط"
        Me.btnAssociatedExpenses.ToolTip = "فاکتور"
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Options.UseTextOptions = True
        Me.btnDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Location = New System.Drawing.Point(2, 450)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDelete.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(67, 38)
        Me.btnDelete.StyleController = Me.LayoutControl2
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.ToolTip = "حذف"
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(411, 450)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(95, 38)
        Me.btnPrint.StyleController = Me.LayoutControl2
        Me.btnPrint.TabIndex = 65
        Me.btnPrint.Text = "پیش نمایش"
        Me.btnPrint.ToolTip = "فاکتور"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem5, Me.LayoutControlItem11, Me.EmptySpaceItem1, Me.LayoutControlItem2, Me.LayoutControlItem10, Me.LayoutControlItem13, Me.LayoutControlItem6, Me.LayoutControlItem19})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1056, 490)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdContracts
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1056, 448)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnEdit
        Me.LayoutControlItem5.Location = New System.Drawing.Point(975, 448)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(81, 42)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnPrint
        Me.LayoutControlItem11.Location = New System.Drawing.Point(409, 448)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(99, 42)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(71, 448)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(338, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnMoreInfo
        Me.LayoutControlItem2.Location = New System.Drawing.Point(508, 448)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(123, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnDelete
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 448)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(71, 42)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnDocuments
        Me.LayoutControlItem13.Location = New System.Drawing.Point(755, 448)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(92, 42)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnAssociatedExpenses
        Me.LayoutControlItem6.Location = New System.Drawing.Point(631, 448)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(124, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.btnContractPeriodicServices
        Me.LayoutControlItem19.Location = New System.Drawing.Point(847, 448)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(128, 42)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(4, 543)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(140, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "خروج"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciClose, Me.EmptySpaceItem2, Me.LayoutControlItem9})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1082, 585)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lciClose
        '
        Me.lciClose.Control = Me.btnClose
        Me.lciClose.CustomizationFormText = "LayoutControlItem16"
        Me.lciClose.Location = New System.Drawing.Point(0, 539)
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
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(144, 539)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(934, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.TabPane1
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(1078, 539)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "mySet"
        Me.DataSet.Tables.AddRange(New System.Data.DataTable() {Me.DataTable2})
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn1, Me.DataColumn2})
        Me.DataTable2.TableName = "DT"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "Id"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "ContractorID"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "Contractor"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "Title"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "StartDate"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "EndDate"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "HaveReminder"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "ProjectID"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "Project"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PaymentsAmount"
        Me.DataColumn1.DataType = GetType(Object)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ContractTypeId"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Html Files(*.htm)|*.htm|All Files|*.*"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(246, 541)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(262, 40)
        Me.FlyoutPanel1.TabIndex = 93
        '
        'lblMessage
        '
        Me.lblMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblMessage.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessage.Appearance.Options.UseFont = True
        Me.lblMessage.Appearance.Options.UseForeColor = True
        Me.lblMessage.Appearance.Options.UseTextOptions = True
        Me.lblMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(262, 40)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "تراکنش با موفقیت انجام شد"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(352, 329)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(385, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl3
        Me.LabelControl1.TabIndex = 106
        Me.LabelControl1.Text = "*  "
        '
        'lciCostKindDoesNotSet
        '
        Me.lciCostKindDoesNotSet.Control = Me.LabelControl1
        Me.lciCostKindDoesNotSet.Location = New System.Drawing.Point(331, 325)
        Me.lciCostKindDoesNotSet.MinSize = New System.Drawing.Size(70, 17)
        Me.lciCostKindDoesNotSet.Name = "lciCostKindDoesNotSet"
        Me.lciCostKindDoesNotSet.Size = New System.Drawing.Size(389, 17)
        Me.lciCostKindDoesNotSet.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciCostKindDoesNotSet.TextSize = New System.Drawing.Size(0, 0)
        Me.lciCostKindDoesNotSet.TextVisible = False
        Me.lciCostKindDoesNotSet.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'optContracts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1082, 585)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "optContracts"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مدیریت قراردادها"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage1.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.spnedtPeriodicServicesDays.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditPaymentsAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtPaymentsNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHaveReminder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueContractor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueProject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueContractType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueContractTypeView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditCostAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgSrcAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTransferDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTransfer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgRecurringCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCostAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage2.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.grdContracts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewContracts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditContractTypeId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditContractor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditProject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.lciCostKindDoesNotSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
