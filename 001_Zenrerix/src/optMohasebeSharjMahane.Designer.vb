<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optMohasebeSharjMahane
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optMohasebeSharjMahane))
        Me.grdCharge = New DevExpress.XtraGrid.GridControl()
        Me.grdviewcharge = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditUnits = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitIdNew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupNameOfUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitPortionOfCosts = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParameters = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditGroups = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditPersons = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPersonIdInList = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDays = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitAssets = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesSum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEncouragementAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEncouragementDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnFormula = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerSpecDeadline = New PersianDatePicker.PersianDatePicker()
        Me.chkSpecDeadline = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.cmbAutoPayCondition = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkAutoPay = New DevExpress.XtraEditors.CheckEdit()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCalc = New DevExpress.XtraEditors.SimpleButton()
        Me.txtYear = New DevExpress.XtraEditors.TextEdit()
        Me.cmbMonth = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMonthlyCharge = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSpecDeadlineDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciAutoPayCondition = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAutoPay = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblSMSWillBeSent = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsSendSMS = New DevExpress.XtraEditors.ToggleSwitch()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImport = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSendSMS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        CType(Me.grdCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewcharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.chkSpecDeadline.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAutoPayCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAutoPay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMonthlyCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSpecDeadlineDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAutoPayCondition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAutoPay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSMSWillBeSent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.tsSendSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdCharge
        '
        Me.grdCharge.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCharge.DataMember = "A_Dues"
        Me.grdCharge.Location = New System.Drawing.Point(12, 54)
        Me.grdCharge.MainView = Me.grdviewcharge
        Me.grdCharge.Name = "grdCharge"
        Me.grdCharge.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEditGroups, Me.RepositoryItemSearchLookUpEditUnits, Me.RepositoryItemSearchLookUpEditPersons})
        Me.grdCharge.Size = New System.Drawing.Size(868, 319)
        Me.grdCharge.TabIndex = 3
        Me.grdCharge.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewcharge})
        '
        'grdviewcharge
        '
        Me.grdviewcharge.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.grdviewcharge.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewcharge.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewcharge.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewcharge.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Lotus", 9.75!)
        Me.grdviewcharge.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewcharge.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewcharge.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewcharge.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewcharge.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewcharge.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Lotus", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewcharge.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewcharge.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewcharge.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewcharge.AppearancePrint.Row.Font = New System.Drawing.Font("B Lotus", 9.75!)
        Me.grdviewcharge.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewcharge.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitID, Me.colUnitPortionOfCosts, Me.colParameters, Me.colGroupID, Me.colPersonID, Me.colDays, Me.colUnitAssets, Me.colDuesSum, Me.colEncouragementAmount, Me.colEncouragementDescription, Me.colMeter, Me.colPersonCount})
        Me.grdviewcharge.GridControl = Me.grdCharge
        Me.grdviewcharge.Name = "grdviewcharge"
        Me.grdviewcharge.OptionsFind.AlwaysVisible = True
        Me.grdviewcharge.OptionsFind.FindNullPrompt = "جستجو"
        Me.grdviewcharge.OptionsFind.ShowCloseButton = False
        Me.grdviewcharge.OptionsPrint.PrintFilterInfo = True
        Me.grdviewcharge.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewcharge.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewcharge.OptionsView.ShowAutoFilterRow = True
        Me.grdviewcharge.OptionsView.ShowFooter = True
        Me.grdviewcharge.OptionsView.ShowGroupPanel = False
        '
        'colUnitID
        '
        Me.colUnitID.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitID.Caption = "واحد"
        Me.colUnitID.ColumnEdit = Me.RepositoryItemSearchLookUpEditUnits
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Name = "colUnitID"
        Me.colUnitID.OptionsColumn.AllowEdit = False
        Me.colUnitID.OptionsColumn.AllowFocus = False
        Me.colUnitID.OptionsColumn.ReadOnly = True
        Me.colUnitID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.colUnitID.Visible = True
        Me.colUnitID.VisibleIndex = 1
        Me.colUnitID.Width = 121
        '
        'RepositoryItemSearchLookUpEditUnits
        '
        Me.RepositoryItemSearchLookUpEditUnits.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditUnits.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditUnits.DisplayMember = "Name"
        Me.RepositoryItemSearchLookUpEditUnits.Name = "RepositoryItemSearchLookUpEditUnits"
        Me.RepositoryItemSearchLookUpEditUnits.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditUnits.View = Me.GridView1
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitIdNew, Me.colGroupNameOfUnit, Me.colUnitName})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colUnitIdNew
        '
        Me.colUnitIdNew.Caption = "شناسه واحد"
        Me.colUnitIdNew.FieldName = "شناسه واحد"
        Me.colUnitIdNew.Name = "colUnitIdNew"
        '
        'colGroupNameOfUnit
        '
        Me.colGroupNameOfUnit.Caption = "گروه"
        Me.colGroupNameOfUnit.FieldName = "GroupName"
        Me.colGroupNameOfUnit.Name = "colGroupNameOfUnit"
        Me.colGroupNameOfUnit.Visible = True
        Me.colGroupNameOfUnit.VisibleIndex = 0
        '
        'colUnitName
        '
        Me.colUnitName.Caption = "واحد"
        Me.colUnitName.FieldName = "Name"
        Me.colUnitName.Name = "colUnitName"
        Me.colUnitName.Visible = True
        Me.colUnitName.VisibleIndex = 1
        '
        'colUnitPortionOfCosts
        '
        Me.colUnitPortionOfCosts.AppearanceCell.Options.UseTextOptions = True
        Me.colUnitPortionOfCosts.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnitPortionOfCosts.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitPortionOfCosts.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitPortionOfCosts.Caption = "نصیب واحد از هزینه (ریال)"
        Me.colUnitPortionOfCosts.DisplayFormat.FormatString = "N0"
        Me.colUnitPortionOfCosts.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUnitPortionOfCosts.FieldName = "Amount"
        Me.colUnitPortionOfCosts.Name = "colUnitPortionOfCosts"
        Me.colUnitPortionOfCosts.OptionsColumn.AllowEdit = False
        Me.colUnitPortionOfCosts.OptionsColumn.AllowFocus = False
        Me.colUnitPortionOfCosts.OptionsColumn.ReadOnly = True
        Me.colUnitPortionOfCosts.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0:N0}")})
        Me.colUnitPortionOfCosts.Visible = True
        Me.colUnitPortionOfCosts.VisibleIndex = 8
        Me.colUnitPortionOfCosts.Width = 140
        '
        'colParameters
        '
        Me.colParameters.AppearanceCell.Options.UseTextOptions = True
        Me.colParameters.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colParameters.AppearanceHeader.Options.UseTextOptions = True
        Me.colParameters.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colParameters.Caption = "پارامتر محاسبه"
        Me.colParameters.DisplayFormat.FormatString = "N0"
        Me.colParameters.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colParameters.FieldName = "Base"
        Me.colParameters.Name = "colParameters"
        Me.colParameters.OptionsColumn.AllowEdit = False
        Me.colParameters.OptionsColumn.AllowFocus = False
        Me.colParameters.OptionsColumn.ReadOnly = True
        Me.colParameters.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Base", "{0:N0}")})
        Me.colParameters.Visible = True
        Me.colParameters.VisibleIndex = 6
        Me.colParameters.Width = 190
        '
        'colGroupID
        '
        Me.colGroupID.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroupID.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupID.Caption = "گروه"
        Me.colGroupID.ColumnEdit = Me.RepositoryItemSearchLookUpEditGroups
        Me.colGroupID.FieldName = "GroupID"
        Me.colGroupID.Name = "colGroupID"
        Me.colGroupID.OptionsColumn.AllowEdit = False
        Me.colGroupID.OptionsColumn.AllowFocus = False
        Me.colGroupID.OptionsColumn.ReadOnly = True
        Me.colGroupID.Visible = True
        Me.colGroupID.VisibleIndex = 0
        Me.colGroupID.Width = 58
        '
        'RepositoryItemSearchLookUpEditGroups
        '
        Me.RepositoryItemSearchLookUpEditGroups.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditGroups.DisplayMember = "GroupName"
        Me.RepositoryItemSearchLookUpEditGroups.Name = "RepositoryItemSearchLookUpEditGroups"
        Me.RepositoryItemSearchLookUpEditGroups.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditGroups.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colGroupName})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colId
        '
        Me.colId.Caption = "Id"
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        '
        'colGroupName
        '
        Me.colGroupName.Caption = "نام"
        Me.colGroupName.FieldName = "GroupName"
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 0
        '
        'colPersonID
        '
        Me.colPersonID.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonID.Caption = "شخص"
        Me.colPersonID.ColumnEdit = Me.RepositoryItemSearchLookUpEditPersons
        Me.colPersonID.FieldName = "PersonID"
        Me.colPersonID.Name = "colPersonID"
        Me.colPersonID.OptionsColumn.AllowEdit = False
        Me.colPersonID.OptionsColumn.AllowFocus = False
        Me.colPersonID.OptionsColumn.ReadOnly = True
        Me.colPersonID.Visible = True
        Me.colPersonID.VisibleIndex = 3
        Me.colPersonID.Width = 97
        '
        'RepositoryItemSearchLookUpEditPersons
        '
        Me.RepositoryItemSearchLookUpEditPersons.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditPersons.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditPersons.DisplayMember = "GroupName"
        Me.RepositoryItemSearchLookUpEditPersons.Name = "RepositoryItemSearchLookUpEditPersons"
        Me.RepositoryItemSearchLookUpEditPersons.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditPersons.View = Me.GridView2
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPersonIdInList, Me.colPersonName})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colPersonIdInList
        '
        Me.colPersonIdInList.Caption = "شناسه"
        Me.colPersonIdInList.FieldName = "Id"
        Me.colPersonIdInList.Name = "colPersonIdInList"
        '
        'colPersonName
        '
        Me.colPersonName.Caption = "نام"
        Me.colPersonName.FieldName = "GroupName"
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 0
        '
        'colDays
        '
        Me.colDays.AppearanceCell.Options.UseTextOptions = True
        Me.colDays.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDays.AppearanceHeader.Options.UseTextOptions = True
        Me.colDays.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDays.Caption = "مدت اقامت"
        Me.colDays.FieldName = "OccupierDays"
        Me.colDays.Name = "colDays"
        Me.colDays.OptionsColumn.AllowEdit = False
        Me.colDays.OptionsColumn.AllowFocus = False
        Me.colDays.OptionsColumn.ReadOnly = True
        Me.colDays.Visible = True
        Me.colDays.VisibleIndex = 5
        Me.colDays.Width = 84
        '
        'colUnitAssets
        '
        Me.colUnitAssets.AppearanceCell.Options.UseTextOptions = True
        Me.colUnitAssets.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnitAssets.Caption = "مقدار پارامتر"
        Me.colUnitAssets.DisplayFormat.FormatString = "N0"
        Me.colUnitAssets.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUnitAssets.FieldName = "A_ParameterValue"
        Me.colUnitAssets.Name = "colUnitAssets"
        Me.colUnitAssets.OptionsColumn.AllowEdit = False
        Me.colUnitAssets.OptionsColumn.AllowFocus = False
        Me.colUnitAssets.OptionsColumn.ReadOnly = True
        Me.colUnitAssets.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "A_ParameterValue", "{0:N0}")})
        Me.colUnitAssets.Visible = True
        Me.colUnitAssets.VisibleIndex = 7
        Me.colUnitAssets.Width = 73
        '
        'colDuesSum
        '
        Me.colDuesSum.AppearanceCell.Options.UseTextOptions = True
        Me.colDuesSum.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDuesSum.Caption = "جمع شارژها و عوارض واحد قبل از تخفیفهای عمومی و اختصاصی"
        Me.colDuesSum.DisplayFormat.FormatString = "N0"
        Me.colDuesSum.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDuesSum.FieldName = "A_DuesSum"
        Me.colDuesSum.Name = "colDuesSum"
        Me.colDuesSum.OptionsColumn.AllowEdit = False
        Me.colDuesSum.OptionsColumn.AllowFocus = False
        Me.colDuesSum.OptionsColumn.ReadOnly = True
        Me.colDuesSum.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "A_DuesSum", "{0:N0}")})
        Me.colDuesSum.Visible = True
        Me.colDuesSum.VisibleIndex = 10
        Me.colDuesSum.Width = 87
        '
        'colEncouragementAmount
        '
        Me.colEncouragementAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colEncouragementAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colEncouragementAmount.Caption = "تخفیف یا جریمه اختصاصی (ریال)"
        Me.colEncouragementAmount.DisplayFormat.FormatString = "N0"
        Me.colEncouragementAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colEncouragementAmount.FieldName = "Encouragements"
        Me.colEncouragementAmount.Name = "colEncouragementAmount"
        Me.colEncouragementAmount.OptionsColumn.AllowEdit = False
        Me.colEncouragementAmount.OptionsColumn.AllowFocus = False
        Me.colEncouragementAmount.OptionsColumn.ReadOnly = True
        Me.colEncouragementAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Encouragements", "{0:N0}")})
        Me.colEncouragementAmount.Visible = True
        Me.colEncouragementAmount.VisibleIndex = 9
        '
        'colEncouragementDescription
        '
        Me.colEncouragementDescription.Caption = "توضیحات تخفیف یا جریمه"
        Me.colEncouragementDescription.FieldName = "Comments"
        Me.colEncouragementDescription.Name = "colEncouragementDescription"
        '
        'colMeter
        '
        Me.colMeter.AppearanceCell.Options.UseTextOptions = True
        Me.colMeter.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colMeter.AppearanceHeader.Options.UseTextOptions = True
        Me.colMeter.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMeter.Caption = "متراژ"
        Me.colMeter.FieldName = "Meter"
        Me.colMeter.Name = "colMeter"
        Me.colMeter.OptionsColumn.AllowEdit = False
        Me.colMeter.OptionsColumn.AllowFocus = False
        Me.colMeter.OptionsColumn.ReadOnly = True
        Me.colMeter.Visible = True
        Me.colMeter.VisibleIndex = 2
        '
        'colPersonCount
        '
        Me.colPersonCount.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonCount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonCount.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonCount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonCount.Caption = "ظرفیت واحد"
        Me.colPersonCount.FieldName = "UnitPersonCount"
        Me.colPersonCount.Name = "colPersonCount"
        Me.colPersonCount.OptionsColumn.AllowEdit = False
        Me.colPersonCount.OptionsColumn.AllowFocus = False
        Me.colPersonCount.OptionsColumn.ReadOnly = True
        Me.colPersonCount.Visible = True
        Me.colPersonCount.VisibleIndex = 4
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.Font = New System.Drawing.Font("B Lotus", 9.75!)
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 431)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(151, 38)
        Me.btnClose.StyleController = Me.LayoutControl2
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "خروج"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.AllowCustomization = False
        Me.LayoutControl2.Controls.Add(Me.btnFormula)
        Me.LayoutControl2.Controls.Add(Me.PersianDatePickerSpecDeadline)
        Me.LayoutControl2.Controls.Add(Me.chkSpecDeadline)
        Me.LayoutControl2.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl2.Controls.Add(Me.cmbAutoPayCondition)
        Me.LayoutControl2.Controls.Add(Me.btnClose)
        Me.LayoutControl2.Controls.Add(Me.chkAutoPay)
        Me.LayoutControl2.Controls.Add(Me.btnSave)
        Me.LayoutControl2.Controls.Add(Me.btnCalc)
        Me.LayoutControl2.Controls.Add(Me.grdCharge)
        Me.LayoutControl2.Controls.Add(Me.txtYear)
        Me.LayoutControl2.Controls.Add(Me.cmbMonth)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(920, 224, 450, 400)
        Me.LayoutControl2.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup3
        Me.LayoutControl2.Size = New System.Drawing.Size(892, 481)
        Me.LayoutControl2.TabIndex = 39
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'btnFormula
        '
        Me.btnFormula.Image = CType(resources.GetObject("btnFormula.Image"), System.Drawing.Image)
        Me.btnFormula.Location = New System.Drawing.Point(12, 12)
        Me.btnFormula.Name = "btnFormula"
        Me.btnFormula.Size = New System.Drawing.Size(40, 38)
        Me.btnFormula.StyleController = Me.LayoutControl2
        Me.btnFormula.TabIndex = 99
        Me.btnFormula.ToolTip = "نمایش و ویرایش فرمول محاسبه"
        '
        'PersianDatePickerSpecDeadline
        '
        Me.PersianDatePickerSpecDeadline.EnterMoveNextControl = False
        Me.PersianDatePickerSpecDeadline.LoadEmpty = False
        Me.PersianDatePickerSpecDeadline.Location = New System.Drawing.Point(652, 377)
        Me.PersianDatePickerSpecDeadline.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerSpecDeadline.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerSpecDeadline.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerSpecDeadline.Name = "PersianDatePickerSpecDeadline"
        Me.PersianDatePickerSpecDeadline.ReadOnly = False
        Me.PersianDatePickerSpecDeadline.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerSpecDeadline.Serial = "PersianDatePickerSpecDeadline"
        Me.PersianDatePickerSpecDeadline.Size = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerSpecDeadline.TabIndex = 94
        '
        'chkSpecDeadline
        '
        Me.chkSpecDeadline.AutoSizeInLayoutControl = True
        Me.chkSpecDeadline.Location = New System.Drawing.Point(782, 377)
        Me.chkSpecDeadline.Name = "chkSpecDeadline"
        Me.chkSpecDeadline.Properties.Appearance.Font = New System.Drawing.Font("B Lotus", 9.75!)
        Me.chkSpecDeadline.Properties.Appearance.Options.UseFont = True
        Me.chkSpecDeadline.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSpecDeadline.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSpecDeadline.Properties.Caption = "اختصاصی"
        Me.chkSpecDeadline.Size = New System.Drawing.Size(98, 25)
        Me.chkSpecDeadline.StyleController = Me.LayoutControl2
        Me.chkSpecDeadline.TabIndex = 98
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(282, 12)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(212, 28)
        Me.GroupSelector1.TabIndex = 92
        '
        'cmbAutoPayCondition
        '
        Me.cmbAutoPayCondition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAutoPayCondition.Location = New System.Drawing.Point(12, 377)
        Me.cmbAutoPayCondition.Name = "cmbAutoPayCondition"
        Me.cmbAutoPayCondition.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbAutoPayCondition.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbAutoPayCondition.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbAutoPayCondition.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAutoPayCondition.Properties.Items.AddRange(New Object() {"پرداخت کامل", "پرداخت به هر میزان که اعتبار مشترک اجازه می دهد"})
        Me.cmbAutoPayCondition.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAutoPayCondition.Size = New System.Drawing.Size(271, 20)
        Me.cmbAutoPayCondition.StyleController = Me.LayoutControl2
        Me.cmbAutoPayCondition.TabIndex = 91
        '
        'chkAutoPay
        '
        Me.chkAutoPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAutoPay.AutoSizeInLayoutControl = True
        Me.chkAutoPay.Location = New System.Drawing.Point(287, 377)
        Me.chkAutoPay.Name = "chkAutoPay"
        Me.chkAutoPay.Properties.Appearance.Font = New System.Drawing.Font("B Lotus", 9.75!)
        Me.chkAutoPay.Properties.Appearance.Options.UseFont = True
        Me.chkAutoPay.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAutoPay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAutoPay.Properties.Caption = "پرداخت خودکار"
        Me.chkAutoPay.Size = New System.Drawing.Size(202, 25)
        Me.chkAutoPay.StyleController = Me.LayoutControl2
        Me.chkAutoPay.TabIndex = 37
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Font = New System.Drawing.Font("B Lotus", 9.75!)
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(706, 431)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(174, 38)
        Me.btnSave.StyleController = Me.LayoutControl2
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "ذخیره"
        '
        'btnCalc
        '
        Me.btnCalc.Appearance.Font = New System.Drawing.Font("B Lotus", 9.75!)
        Me.btnCalc.Appearance.Options.UseFont = True
        Me.btnCalc.Image = CType(resources.GetObject("btnCalc.Image"), System.Drawing.Image)
        Me.btnCalc.Location = New System.Drawing.Point(126, 12)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(152, 38)
        Me.btnCalc.StyleController = Me.LayoutControl2
        Me.btnCalc.TabIndex = 2
        Me.btnCalc.Text = "محاسبه شارژ و عوارض"
        '
        'txtYear
        '
        Me.txtYear.EditValue = ""
        Me.txtYear.Location = New System.Drawing.Point(684, 12)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Properties.Appearance.Options.UseTextOptions = True
        Me.txtYear.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtYear.Properties.Mask.EditMask = "[0-9]+"
        Me.txtYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtYear.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtYear.Size = New System.Drawing.Size(80, 20)
        Me.txtYear.StyleController = Me.LayoutControl2
        Me.txtYear.TabIndex = 0
        '
        'cmbMonth
        '
        Me.cmbMonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMonth.Location = New System.Drawing.Point(523, 12)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbMonth.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbMonth.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cmbMonth.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbMonth.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbMonth.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbMonth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMonth.Properties.Items.AddRange(New Object() {"فروردین", "اردیبهشت", "خرداد", "تیر", "مرداد", "شهریور", "مهر", "آبان", "آذر", "دی", "بهمن", "اسفند"})
        Me.cmbMonth.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMonth.Size = New System.Drawing.Size(139, 20)
        Me.cmbMonth.StyleController = Me.LayoutControl2
        Me.cmbMonth.TabIndex = 1
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem6, Me.lciMonthlyCharge, Me.LayoutControlItem9, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.lciSpecDeadlineDate, Me.EmptySpaceItem5, Me.lciAutoPayCondition, Me.lciAutoPay, Me.LayoutControlItem10, Me.lblSMSWillBeSent})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(892, 481)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.grdCharge
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 42)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(872, 323)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Font = New System.Drawing.Font("B Lotus", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem6.Control = Me.txtYear
        Me.LayoutControlItem6.Location = New System.Drawing.Point(672, 0)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(200, 25)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(178, 25)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(200, 42)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.Text = "سال:"
        Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(111, 21)
        Me.LayoutControlItem6.TextToControlDistance = 5
        '
        'lciMonthlyCharge
        '
        Me.lciMonthlyCharge.AppearanceItemCaption.Font = New System.Drawing.Font("B Lotus", 9.75!)
        Me.lciMonthlyCharge.AppearanceItemCaption.Options.UseFont = True
        Me.lciMonthlyCharge.Control = Me.cmbMonth
        Me.lciMonthlyCharge.Location = New System.Drawing.Point(511, 0)
        Me.lciMonthlyCharge.MaxSize = New System.Drawing.Size(161, 25)
        Me.lciMonthlyCharge.MinSize = New System.Drawing.Size(161, 25)
        Me.lciMonthlyCharge.Name = "lciMonthlyCharge"
        Me.lciMonthlyCharge.Size = New System.Drawing.Size(161, 42)
        Me.lciMonthlyCharge.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciMonthlyCharge.Text = "ماه:"
        Me.lciMonthlyCharge.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciMonthlyCharge.TextSize = New System.Drawing.Size(13, 21)
        Me.lciMonthlyCharge.TextToControlDistance = 5
        Me.lciMonthlyCharge.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnCalc
        Me.LayoutControlItem9.Location = New System.Drawing.Point(114, 0)
        Me.LayoutControlItem9.MaxSize = New System.Drawing.Size(156, 42)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(156, 42)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(156, 42)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnSave
        Me.LayoutControlItem12.Location = New System.Drawing.Point(694, 419)
        Me.LayoutControlItem12.MaxSize = New System.Drawing.Size(178, 42)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(178, 42)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(178, 42)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnClose
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 419)
        Me.LayoutControlItem13.MaxSize = New System.Drawing.Size(155, 42)
        Me.LayoutControlItem13.MinSize = New System.Drawing.Size(155, 42)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(155, 42)
        Me.LayoutControlItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(155, 419)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(204, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(44, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(70, 42)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 399)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(0, 20)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(10, 20)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(872, 20)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.GroupSelector1
        Me.LayoutControlItem7.Location = New System.Drawing.Point(270, 0)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(241, 32)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(241, 32)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(241, 42)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "گروه"
        Me.LayoutControlItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(20, 13)
        Me.LayoutControlItem7.TextToControlDistance = 5
        Me.LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.chkSpecDeadline
        Me.LayoutControlItem8.Location = New System.Drawing.Point(770, 365)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(102, 34)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'lciSpecDeadlineDate
        '
        Me.lciSpecDeadlineDate.Control = Me.PersianDatePickerSpecDeadline
        Me.lciSpecDeadlineDate.Enabled = False
        Me.lciSpecDeadlineDate.Location = New System.Drawing.Point(640, 365)
        Me.lciSpecDeadlineDate.MaxSize = New System.Drawing.Size(130, 34)
        Me.lciSpecDeadlineDate.MinSize = New System.Drawing.Size(130, 34)
        Me.lciSpecDeadlineDate.Name = "lciSpecDeadlineDate"
        Me.lciSpecDeadlineDate.Size = New System.Drawing.Size(130, 34)
        Me.lciSpecDeadlineDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciSpecDeadlineDate.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSpecDeadlineDate.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(481, 365)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(159, 34)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciAutoPayCondition
        '
        Me.lciAutoPayCondition.Control = Me.cmbAutoPayCondition
        Me.lciAutoPayCondition.Enabled = False
        Me.lciAutoPayCondition.Location = New System.Drawing.Point(0, 365)
        Me.lciAutoPayCondition.MaxSize = New System.Drawing.Size(275, 24)
        Me.lciAutoPayCondition.MinSize = New System.Drawing.Size(275, 24)
        Me.lciAutoPayCondition.Name = "lciAutoPayCondition"
        Me.lciAutoPayCondition.Size = New System.Drawing.Size(275, 34)
        Me.lciAutoPayCondition.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciAutoPayCondition.TextSize = New System.Drawing.Size(0, 0)
        Me.lciAutoPayCondition.TextVisible = False
        '
        'lciAutoPay
        '
        Me.lciAutoPay.Control = Me.chkAutoPay
        Me.lciAutoPay.Location = New System.Drawing.Point(275, 365)
        Me.lciAutoPay.Name = "lciAutoPay"
        Me.lciAutoPay.Size = New System.Drawing.Size(206, 34)
        Me.lciAutoPay.TextSize = New System.Drawing.Size(0, 0)
        Me.lciAutoPay.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnFormula
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(44, 42)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(44, 42)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(44, 42)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'lblSMSWillBeSent
        '
        Me.lblSMSWillBeSent.AllowHotTrack = False
        Me.lblSMSWillBeSent.Location = New System.Drawing.Point(359, 419)
        Me.lblSMSWillBeSent.Name = "lblSMSWillBeSent"
        Me.lblSMSWillBeSent.Size = New System.Drawing.Size(335, 42)
        Me.lblSMSWillBeSent.Text = "پس از ذخیره سازی، پیام متنی به صورت خودکار برای اشخاص صاحب موبایل ارسال خواهد ش" &
    "د"
        Me.lblSMSWillBeSent.TextSize = New System.Drawing.Size(331, 13)
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(4, 46)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(302, 38)
        Me.btnPrint.StyleController = Me.LayoutControl1
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "چاپ"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.tsSendSMS)
        Me.LayoutControl1.Controls.Add(Me.MemoEdit1)
        Me.LayoutControl1.Controls.Add(Me.btnExport)
        Me.LayoutControl1.Controls.Add(Me.btnImport)
        Me.LayoutControl1.Controls.Add(Me.btnPrint)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(310, 454)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'tsSendSMS
        '
        Me.tsSendSMS.EditValue = True
        Me.tsSendSMS.Location = New System.Drawing.Point(4, 296)
        Me.tsSendSMS.Name = "tsSendSMS"
        Me.tsSendSMS.Properties.OffText = "خیر"
        Me.tsSendSMS.Properties.OnText = "بله"
        Me.tsSendSMS.Size = New System.Drawing.Size(177, 24)
        Me.tsSendSMS.StyleController = Me.LayoutControl1
        Me.tsSendSMS.TabIndex = 96
        '
        'MemoEdit1
        '
        Me.MemoEdit1.EditValue = resources.GetString("MemoEdit1.EditValue")
        Me.MemoEdit1.Location = New System.Drawing.Point(8, 110)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.Appearance.Font = New System.Drawing.Font("B Lotus", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MemoEdit1.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit1.Properties.ReadOnly = True
        Me.MemoEdit1.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MemoEdit1.Size = New System.Drawing.Size(294, 136)
        Me.MemoEdit1.StyleController = Me.LayoutControl1
        Me.MemoEdit1.TabIndex = 39
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Image = CType(resources.GetObject("btnExport.Image"), System.Drawing.Image)
        Me.btnExport.Location = New System.Drawing.Point(4, 4)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(302, 38)
        Me.btnExport.StyleController = Me.LayoutControl1
        Me.btnExport.TabIndex = 37
        Me.btnExport.Text = "خروجی"
        '
        'btnImport
        '
        Me.btnImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImport.Image = CType(resources.GetObject("btnImport.Image"), System.Drawing.Image)
        Me.btnImport.Location = New System.Drawing.Point(4, 254)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(302, 38)
        Me.btnImport.StyleController = Me.LayoutControl1
        Me.btnImport.TabIndex = 37
        Me.btnImport.Text = "ورودی"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem1, Me.LayoutControlGroup2, Me.lciSendSMS, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(310, 454)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnImport
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 250)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(306, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnExport
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(306, 42)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnPrint
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 42)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(306, 42)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 84)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(306, 166)
        Me.LayoutControlGroup2.Text = "پیام متنی"
        Me.LayoutControlGroup2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.MemoEdit1
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(0, 140)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(14, 140)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(298, 140)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'lciSendSMS
        '
        Me.lciSendSMS.Control = Me.tsSendSMS
        Me.lciSendSMS.Location = New System.Drawing.Point(0, 292)
        Me.lciSendSMS.Name = "lciSendSMS"
        Me.lciSendSMS.Size = New System.Drawing.Size(306, 28)
        Me.lciSendSMS.Text = "ارسال پیام خودکار پس از ذخیره سازی:"
        Me.lciSendSMS.TextSize = New System.Drawing.Size(122, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 320)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(306, 130)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.BottomToTop
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.MenuBar", "System.Windows.Forms.StatusBar", "System.Windows.Forms.ToolBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(892, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 481)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("2cd1150c-b6ae-41cd-94fa-db44a28b5cc3")
        Me.DockPanel1.Image = CType(resources.GetObject("DockPanel1.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(319, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(319, 481)
        Me.DockPanel1.TabText = "عملیات"
        Me.DockPanel1.Text = "عملیات"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(310, 454)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "جدول بدهکاران به مالکین"
        Me.SaveFileDialog1.Filter = "xls file|*.xls"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "xls file|*.xls"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(20, 129)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(534, 40)
        Me.FlyoutPanel1.TabIndex = 89
        '
        'lblMessage
        '
        Me.lblMessage.Appearance.Font = New System.Drawing.Font("B Lotus", 12.0!)
        Me.lblMessage.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessage.Appearance.Options.UseFont = True
        Me.lblMessage.Appearance.Options.UseForeColor = True
        Me.lblMessage.Appearance.Options.UseTextOptions = True
        Me.lblMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(534, 40)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "محاسبه شارژ ...."
        '
        'optMohasebeSharjMahane
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(930, 481)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl2)
        Me.Controls.Add(Me.hideContainerRight)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(780, 400)
        Me.Name = "optMohasebeSharjMahane"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "محاسبه شارژ و عوارض"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewcharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.chkSpecDeadline.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAutoPayCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAutoPay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMonthlyCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSpecDeadlineDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAutoPayCondition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAutoPay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSMSWillBeSent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.tsSendSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grdCharge As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewcharge As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbMonth As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnCalc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitPortionOfCosts As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParameters As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDays As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents chkAutoPay As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciMonthlyCharge As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciAutoPay As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAutoPayCondition As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lciAutoPayCondition As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GroupSelector1 As GroupSelector
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colUnitAssets As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkSpecDeadline As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerSpecDeadline As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciSpecDeadlineDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents RepositoryItemSearchLookUpEditUnits As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemSearchLookUpEditGroups As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemSearchLookUpEditPersons As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDuesSum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEncouragementAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEncouragementDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitIdNew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupNameOfUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonIdInList As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnFormula As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsSendSMS As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciSendSMS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblSMSWillBeSent As DevExpress.XtraLayout.SimpleLabelItem
End Class
