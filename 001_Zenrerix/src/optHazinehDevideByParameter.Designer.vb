<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class optHazinehDevideByParameter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optHazinehDevideByParameter))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.grdPortions = New DevExpress.XtraGrid.GridControl()
        Me.GridViewPortions = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitIdnew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditUnits = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPostionOfUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDaysNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditPersons = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.cmbAutoPayCondition = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkAutoPay = New DevExpress.XtraEditors.CheckEdit()
        Me.PersianDatePickerSpecDeadline = New PersianDatePicker.PersianDatePicker()
        Me.chkSpecDeadline = New DevExpress.XtraEditors.CheckEdit()
        Me.DuesKindSelector1 = New Zenrerix.DuesKindSelector()
        Me.btnHowDevide = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerDueDate = New PersianDatePicker.PersianDatePicker()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.txtGroupUsage = New DevExpress.XtraEditors.TextEdit()
        Me.MemoCostComment = New DevExpress.XtraEditors.MemoEdit()
        Me.txtExpType = New DevExpress.XtraEditors.TextEdit()
        Me.CalcEditCostValue = New DevExpress.XtraEditors.CalcEdit()
        Me.txtGroup = New DevExpress.XtraEditors.TextEdit()
        Me.txtCostDate = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSpecDeadlineDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblSMSWillBeSent = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.lciAutoPayCondition = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsSendSMS = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsWithNoCharge = New DevExpress.XtraEditors.ToggleSwitch()
        Me.MemoExEditDueAdditionalTitleCustomText = New DevExpress.XtraEditors.MemoExEdit()
        Me.rdgrpDueAdditionalTitleHow = New DevExpress.XtraEditors.RadioGroup()
        Me.cmbResidenceType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRoundAmount = New DevExpress.XtraEditors.TextEdit()
        Me.tsRoundValue = New DevExpress.XtraEditors.ToggleSwitch()
        Me.cmbDueFor = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciDuesFor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciRoundValues = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRoundAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciResidenceType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDueAdditionalTitleCustomText = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSendSMS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.ToggleSwitch1 = New DevExpress.XtraEditors.ToggleSwitch()
        CType(Me.grdPortions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewPortions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.cmbAutoPayCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAutoPay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSpecDeadline.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupUsage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoCostComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCostDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSpecDeadlineDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSMSWillBeSent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAutoPayCondition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.tsSendSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithNoCharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditDueAdditionalTitleCustomText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpDueAdditionalTitleHow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbResidenceType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoundAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsRoundValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDueFor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDuesFor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRoundValues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRoundAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciResidenceType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDueAdditionalTitleCustomText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdPortions
        '
        Me.grdPortions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdPortions.DataMember = "DatasetDue"
        '
        '
        '
        Me.grdPortions.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdPortions.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdPortions.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdPortions.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdPortions.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdPortions.EmbeddedNavigator.TextStringFormat = "راهبري سطر {0} از {1}"
        Me.grdPortions.Location = New System.Drawing.Point(406, 12)
        Me.grdPortions.MainView = Me.GridViewPortions
        Me.grdPortions.Name = "grdPortions"
        Me.grdPortions.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemSearchLookUpEditPersons, Me.RepositoryItemSearchLookUpEditUnits})
        Me.grdPortions.Size = New System.Drawing.Size(535, 545)
        Me.grdPortions.TabIndex = 6
        Me.grdPortions.UseEmbeddedNavigator = True
        Me.grdPortions.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewPortions})
        '
        'GridViewPortions
        '
        Me.GridViewPortions.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridViewPortions.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridViewPortions.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.GridViewPortions.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridViewPortions.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridViewPortions.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridViewPortions.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridViewPortions.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridViewPortions.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridViewPortions.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridViewPortions.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewPortions.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridViewPortions.AppearancePrint.Row.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridViewPortions.AppearancePrint.Row.Options.UseFont = True
        Me.GridViewPortions.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitIdnew, Me.colPostionOfUnit, Me.colDaysNumber, Me.colPersonId})
        Me.GridViewPortions.GridControl = Me.grdPortions
        Me.GridViewPortions.Name = "GridViewPortions"
        Me.GridViewPortions.OptionsPrint.PrintFilterInfo = True
        Me.GridViewPortions.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewPortions.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewPortions.OptionsView.ShowAutoFilterRow = True
        Me.GridViewPortions.OptionsView.ShowFooter = True
        Me.GridViewPortions.OptionsView.ShowGroupPanel = False
        '
        'colUnitIdnew
        '
        Me.colUnitIdnew.AppearanceCell.Options.UseTextOptions = True
        Me.colUnitIdnew.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnitIdnew.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitIdnew.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUnitIdnew.Caption = "شماره واحد"
        Me.colUnitIdnew.ColumnEdit = Me.RepositoryItemSearchLookUpEditUnits
        Me.colUnitIdnew.FieldName = "UnitId"
        Me.colUnitIdnew.Name = "colUnitIdnew"
        Me.colUnitIdnew.OptionsColumn.AllowEdit = False
        Me.colUnitIdnew.OptionsColumn.ReadOnly = True
        Me.colUnitIdnew.Visible = True
        Me.colUnitIdnew.VisibleIndex = 0
        Me.colUnitIdnew.Width = 299
        '
        'RepositoryItemSearchLookUpEditUnits
        '
        Me.RepositoryItemSearchLookUpEditUnits.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditUnits.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditUnits.DisplayMember = "UnitIdNameAndPostOFUnit"
        Me.RepositoryItemSearchLookUpEditUnits.Name = "RepositoryItemSearchLookUpEditUnits"
        Me.RepositoryItemSearchLookUpEditUnits.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditUnits.View = Me.GridView1
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colPostionOfUnit
        '
        Me.colPostionOfUnit.AppearanceCell.Options.UseTextOptions = True
        Me.colPostionOfUnit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPostionOfUnit.AppearanceHeader.Options.UseTextOptions = True
        Me.colPostionOfUnit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPostionOfUnit.Caption = "جایگاه/سهمیه دوره"
        Me.colPostionOfUnit.DisplayFormat.FormatString = "n0"
        Me.colPostionOfUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPostionOfUnit.FieldName = "Amount"
        Me.colPostionOfUnit.MaxWidth = 250
        Me.colPostionOfUnit.MinWidth = 250
        Me.colPostionOfUnit.Name = "colPostionOfUnit"
        Me.colPostionOfUnit.OptionsColumn.AllowEdit = False
        Me.colPostionOfUnit.OptionsColumn.ReadOnly = True
        Me.colPostionOfUnit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "جمع سهمیه/جایگاه: {0:n0}")})
        Me.colPostionOfUnit.Visible = True
        Me.colPostionOfUnit.VisibleIndex = 3
        Me.colPostionOfUnit.Width = 250
        '
        'colDaysNumber
        '
        Me.colDaysNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colDaysNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDaysNumber.AppearanceHeader.Options.UseTextOptions = True
        Me.colDaysNumber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDaysNumber.Caption = "مدت اشتراک/حضور"
        Me.colDaysNumber.FieldName = "DaysNumberPortion"
        Me.colDaysNumber.Name = "colDaysNumber"
        Me.colDaysNumber.OptionsColumn.AllowEdit = False
        Me.colDaysNumber.OptionsColumn.ReadOnly = True
        Me.colDaysNumber.Visible = True
        Me.colDaysNumber.VisibleIndex = 2
        Me.colDaysNumber.Width = 251
        '
        'colPersonId
        '
        Me.colPersonId.Caption = "نام شخص"
        Me.colPersonId.ColumnEdit = Me.RepositoryItemSearchLookUpEditPersons
        Me.colPersonId.FieldName = "PersonId"
        Me.colPersonId.Name = "colPersonId"
        Me.colPersonId.OptionsColumn.AllowEdit = False
        Me.colPersonId.OptionsColumn.ReadOnly = True
        Me.colPersonId.Visible = True
        Me.colPersonId.VisibleIndex = 1
        '
        'RepositoryItemSearchLookUpEditPersons
        '
        Me.RepositoryItemSearchLookUpEditPersons.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditPersons.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditPersons.DisplayMember = "FullName"
        Me.RepositoryItemSearchLookUpEditPersons.Name = "RepositoryItemSearchLookUpEditPersons"
        Me.RepositoryItemSearchLookUpEditPersons.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditPersons.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.AppearanceDropDown.Options.UseTextOptions = True
        Me.RepositoryItemImageComboBoxGroups.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 519)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(81, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "خروج"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.cmbAutoPayCondition)
        Me.LayoutControl1.Controls.Add(Me.chkAutoPay)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerSpecDeadline)
        Me.LayoutControl1.Controls.Add(Me.chkSpecDeadline)
        Me.LayoutControl1.Controls.Add(Me.DuesKindSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnHowDevide)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDueDate)
        Me.LayoutControl1.Controls.Add(Me.btnSave)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.txtGroupUsage)
        Me.LayoutControl1.Controls.Add(Me.MemoCostComment)
        Me.LayoutControl1.Controls.Add(Me.grdPortions)
        Me.LayoutControl1.Controls.Add(Me.txtExpType)
        Me.LayoutControl1.Controls.Add(Me.CalcEditCostValue)
        Me.LayoutControl1.Controls.Add(Me.txtGroup)
        Me.LayoutControl1.Controls.Add(Me.txtCostDate)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1022, 283, 450, 400)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(953, 569)
        Me.LayoutControl1.TabIndex = 40
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'cmbAutoPayCondition
        '
        Me.cmbAutoPayCondition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAutoPayCondition.Location = New System.Drawing.Point(15, 350)
        Me.cmbAutoPayCondition.Name = "cmbAutoPayCondition"
        Me.cmbAutoPayCondition.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbAutoPayCondition.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbAutoPayCondition.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbAutoPayCondition.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAutoPayCondition.Properties.Items.AddRange(New Object() {"بستانکاری های پرداخت شده بطور کامل باعث تسویه بدهی ها شوند", "از هر میزان بستانکاری برای تسویه بدهی ها استفاده شود"})
        Me.cmbAutoPayCondition.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAutoPayCondition.Size = New System.Drawing.Size(384, 20)
        Me.cmbAutoPayCondition.StyleController = Me.LayoutControl1
        Me.cmbAutoPayCondition.TabIndex = 94
        '
        'chkAutoPay
        '
        Me.chkAutoPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAutoPay.AutoSizeInLayoutControl = True
        Me.chkAutoPay.Location = New System.Drawing.Point(15, 321)
        Me.chkAutoPay.Name = "chkAutoPay"
        Me.chkAutoPay.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.chkAutoPay.Properties.Appearance.Options.UseFont = True
        Me.chkAutoPay.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAutoPay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkAutoPay.Properties.Caption = "ثبت پرداخت اتوماتیک تمامی بستانکارها"
        Me.chkAutoPay.Size = New System.Drawing.Size(384, 25)
        Me.chkAutoPay.StyleController = Me.LayoutControl1
        Me.chkAutoPay.TabIndex = 94
        '
        'PersianDatePickerSpecDeadline
        '
        Me.PersianDatePickerSpecDeadline.EnterMoveNextControl = False
        Me.PersianDatePickerSpecDeadline.LoadEmpty = False
        Me.PersianDatePickerSpecDeadline.Location = New System.Drawing.Point(15, 287)
        Me.PersianDatePickerSpecDeadline.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerSpecDeadline.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerSpecDeadline.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerSpecDeadline.Name = "PersianDatePickerSpecDeadline"
        Me.PersianDatePickerSpecDeadline.ReadOnly = False
        Me.PersianDatePickerSpecDeadline.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerSpecDeadline.Serial = "0101"
        Me.PersianDatePickerSpecDeadline.Size = New System.Drawing.Size(282, 30)
        Me.PersianDatePickerSpecDeadline.TabIndex = 95
        '
        'chkSpecDeadline
        '
        Me.chkSpecDeadline.AutoSizeInLayoutControl = True
        Me.chkSpecDeadline.Location = New System.Drawing.Point(301, 287)
        Me.chkSpecDeadline.Name = "chkSpecDeadline"
        Me.chkSpecDeadline.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.chkSpecDeadline.Properties.Appearance.Options.UseFont = True
        Me.chkSpecDeadline.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSpecDeadline.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.chkSpecDeadline.Properties.Caption = "مهلت سررسید دلخواه"
        Me.chkSpecDeadline.Size = New System.Drawing.Size(98, 25)
        Me.chkSpecDeadline.StyleController = Me.LayoutControl1
        Me.chkSpecDeadline.TabIndex = 99
        '
        'DuesKindSelector1
        '
        Me.DuesKindSelector1.CanClear = True
        Me.DuesKindSelector1.EditValue = New System.Nullable(Of Integer)(0)
        Me.DuesKindSelector1.Location = New System.Drawing.Point(15, 221)
        Me.DuesKindSelector1.Margin = New System.Windows.Forms.Padding(0)
        Me.DuesKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.DuesKindSelector1.Name = "DuesKindSelector1"
        Me.DuesKindSelector1.ReadOnly = False
        Me.DuesKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DuesKindSelector1.Size = New System.Drawing.Size(322, 28)
        Me.DuesKindSelector1.TabIndex = 98
        Me.DuesKindSelector1.WithSystemDuesTypes = False
        '
        'btnHowDevide
        '
        Me.btnHowDevide.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHowDevide.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.btnHowDevide.Appearance.Options.UseFont = True
        Me.btnHowDevide.Image = CType(resources.GetObject("btnHowDevide.Image"), System.Drawing.Image)
        Me.btnHowDevide.Location = New System.Drawing.Point(15, 33)
        Me.btnHowDevide.Name = "btnHowDevide"
        Me.btnHowDevide.Size = New System.Drawing.Size(24, 22)
        Me.btnHowDevide.StyleController = Me.LayoutControl1
        Me.btnHowDevide.TabIndex = 43
        '
        'PersianDatePickerDueDate
        '
        Me.PersianDatePickerDueDate.EnterMoveNextControl = False
        Me.PersianDatePickerDueDate.LoadEmpty = False
        Me.PersianDatePickerDueDate.Location = New System.Drawing.Point(15, 253)
        Me.PersianDatePickerDueDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDueDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDueDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerDueDate.Name = "PersianDatePickerDueDate"
        Me.PersianDatePickerDueDate.ReadOnly = False
        Me.PersianDatePickerDueDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDueDate.Serial = "0101"
        Me.PersianDatePickerDueDate.Size = New System.Drawing.Size(327, 30)
        Me.PersianDatePickerDueDate.TabIndex = 42
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(15, 374)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(384, 55)
        Me.btnSave.StyleController = Me.LayoutControl1
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "محاسبه قبوض هزینه بر اساس مشخصات فوق"
        '
        'txtGroupUsage
        '
        Me.txtGroupUsage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGroupUsage.EditValue = ""
        Me.txtGroupUsage.Location = New System.Drawing.Point(15, 131)
        Me.txtGroupUsage.Name = "txtGroupUsage"
        Me.txtGroupUsage.Properties.Mask.EditMask = "1"
        Me.txtGroupUsage.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtGroupUsage.Properties.ReadOnly = True
        Me.txtGroupUsage.Size = New System.Drawing.Size(321, 20)
        Me.txtGroupUsage.StyleController = Me.LayoutControl1
        Me.txtGroupUsage.TabIndex = 38
        '
        'MemoCostComment
        '
        Me.MemoCostComment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoCostComment.EditValue = ""
        Me.MemoCostComment.Location = New System.Drawing.Point(15, 155)
        Me.MemoCostComment.Name = "MemoCostComment"
        Me.MemoCostComment.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.MemoCostComment.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.MemoCostComment.Properties.ReadOnly = True
        Me.MemoCostComment.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MemoCostComment.Size = New System.Drawing.Size(339, 38)
        Me.MemoCostComment.StyleController = Me.LayoutControl1
        Me.MemoCostComment.TabIndex = 10
        '
        'txtExpType
        '
        Me.txtExpType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExpType.EditValue = ""
        Me.txtExpType.Location = New System.Drawing.Point(43, 33)
        Me.txtExpType.Name = "txtExpType"
        Me.txtExpType.Properties.ReadOnly = True
        Me.txtExpType.Size = New System.Drawing.Size(307, 20)
        Me.txtExpType.StyleController = Me.LayoutControl1
        Me.txtExpType.TabIndex = 40
        '
        'CalcEditCostValue
        '
        Me.CalcEditCostValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditCostValue.Location = New System.Drawing.Point(15, 107)
        Me.CalcEditCostValue.Name = "CalcEditCostValue"
        Me.CalcEditCostValue.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditCostValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditCostValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.CalcEditCostValue.Properties.DisplayFormat.FormatString = "n0"
        Me.CalcEditCostValue.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEditCostValue.Properties.Mask.EditMask = "n0"
        Me.CalcEditCostValue.Properties.ReadOnly = True
        Me.CalcEditCostValue.Size = New System.Drawing.Size(359, 20)
        Me.CalcEditCostValue.StyleController = Me.LayoutControl1
        Me.CalcEditCostValue.TabIndex = 12
        '
        'txtGroup
        '
        Me.txtGroup.EditValue = ""
        Me.txtGroup.Location = New System.Drawing.Point(15, 83)
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.Properties.Mask.EditMask = "1"
        Me.txtGroup.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtGroup.Properties.ReadOnly = True
        Me.txtGroup.Size = New System.Drawing.Size(359, 20)
        Me.txtGroup.StyleController = Me.LayoutControl1
        Me.txtGroup.TabIndex = 37
        '
        'txtCostDate
        '
        Me.txtCostDate.EditValue = ""
        Me.txtCostDate.Location = New System.Drawing.Point(15, 59)
        Me.txtCostDate.Name = "txtCostDate"
        Me.txtCostDate.Properties.Mask.EditMask = "1"
        Me.txtCostDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCostDate.Properties.ReadOnly = True
        Me.txtCostDate.Size = New System.Drawing.Size(358, 20)
        Me.txtCostDate.StyleController = Me.LayoutControl1
        Me.txtCostDate.TabIndex = 2
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem15, Me.EmptySpaceItem6, Me.LayoutControlGroup5, Me.LayoutControlGroup2, Me.LayoutControlItem12, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(953, 569)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.btnClose
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 507)
        Me.LayoutControlItem15.MinSize = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(85, 507)
        Me.EmptySpaceItem6.MaxSize = New System.Drawing.Size(0, 42)
        Me.EmptySpaceItem6.MinSize = New System.Drawing.Size(10, 42)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(309, 42)
        Me.EmptySpaceItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem9, Me.LayoutControlItem8, Me.LayoutControlItem7, Me.lciSpecDeadlineDate, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.lblSMSWillBeSent, Me.lciAutoPayCondition})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 188)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(394, 253)
        Me.LayoutControlGroup5.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup5.Text = "نوع پرداخت و اقساط"
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem9.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlItem9.Control = Me.DuesKindSelector1
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(116, 32)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(388, 32)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.Text = "نوع پرداخت"
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(57, 13)
        Me.LayoutControlItem9.TextToControlDistance = 5
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem8.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlItem8.Control = Me.PersianDatePickerDueDate
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(388, 34)
        Me.LayoutControlItem8.Text = "مهلت پرداخت"
        Me.LayoutControlItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(52, 13)
        Me.LayoutControlItem8.TextToControlDistance = 5
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.chkSpecDeadline
        Me.LayoutControlItem7.Location = New System.Drawing.Point(286, 66)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(102, 34)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'lciSpecDeadlineDate
        '
        Me.lciSpecDeadlineDate.Control = Me.PersianDatePickerSpecDeadline
        Me.lciSpecDeadlineDate.Enabled = False
        Me.lciSpecDeadlineDate.Location = New System.Drawing.Point(0, 66)
        Me.lciSpecDeadlineDate.Name = "lciSpecDeadlineDate"
        Me.lciSpecDeadlineDate.Size = New System.Drawing.Size(286, 34)
        Me.lciSpecDeadlineDate.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSpecDeadlineDate.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.chkAutoPay
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 100)
        Me.LayoutControlItem17.MaxSize = New System.Drawing.Size(0, 29)
        Me.LayoutControlItem17.MinSize = New System.Drawing.Size(215, 29)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(388, 29)
        Me.LayoutControlItem17.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.btnSave
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 153)
        Me.LayoutControlItem18.MaxSize = New System.Drawing.Size(0, 59)
        Me.LayoutControlItem18.MinSize = New System.Drawing.Size(166, 59)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(388, 59)
        Me.LayoutControlItem18.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'lblSMSWillBeSent
        '
        Me.lblSMSWillBeSent.AllowHotTrack = False
        Me.lblSMSWillBeSent.Location = New System.Drawing.Point(0, 212)
        Me.lblSMSWillBeSent.Name = "lblSMSWillBeSent"
        Me.lblSMSWillBeSent.Size = New System.Drawing.Size(388, 17)
        Me.lblSMSWillBeSent.Text = "مبلغ فوق به بدهکار موجود با تلفن همراه او پیامک میشود"
        Me.lblSMSWillBeSent.TextSize = New System.Drawing.Size(314, 13)
        '
        'lciAutoPayCondition
        '
        Me.lciAutoPayCondition.Control = Me.cmbAutoPayCondition
        Me.lciAutoPayCondition.Enabled = False
        Me.lciAutoPayCondition.Location = New System.Drawing.Point(0, 129)
        Me.lciAutoPayCondition.Name = "lciAutoPayCondition"
        Me.lciAutoPayCondition.Size = New System.Drawing.Size(388, 24)
        Me.lciAutoPayCondition.TextSize = New System.Drawing.Size(0, 0)
        Me.lciAutoPayCondition.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem4, Me.LayoutControlItem16, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem6, Me.LayoutControlItem5})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(394, 188)
        Me.LayoutControlGroup2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Text = "اطلاعات این قبض"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlItem1.Control = Me.txtExpType
        Me.LayoutControlItem1.Location = New System.Drawing.Point(28, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(360, 26)
        Me.LayoutControlItem1.Text = "هزینه"
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(44, 13)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlItem4.Control = Me.CalcEditCostValue
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 74)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(388, 24)
        Me.LayoutControlItem4.Text = "مبلغ"
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(20, 13)
        Me.LayoutControlItem4.TextToControlDistance = 5
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnHowDevide
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem16.MaxSize = New System.Drawing.Size(28, 26)
        Me.LayoutControlItem16.MinSize = New System.Drawing.Size(28, 26)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(28, 26)
        Me.LayoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlItem2.Control = Me.txtCostDate
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(388, 24)
        Me.LayoutControlItem2.Text = "تاریخ"
        Me.LayoutControlItem2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(21, 13)
        Me.LayoutControlItem2.TextToControlDistance = 5
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlItem3.Control = Me.txtGroup
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(388, 24)
        Me.LayoutControlItem3.Text = "گروه"
        Me.LayoutControlItem3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(20, 13)
        Me.LayoutControlItem3.TextToControlDistance = 5
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlItem6.Control = Me.MemoCostComment
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 122)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(0, 42)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(59, 42)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(388, 42)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.Text = "توضیحات"
        Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(40, 13)
        Me.LayoutControlItem6.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlItem5.Control = Me.txtGroupUsage
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 98)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(388, 24)
        Me.LayoutControlItem5.Text = "مصرف گروه"
        Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(58, 13)
        Me.LayoutControlItem5.TextToControlDistance = 5
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.grdPortions
        Me.LayoutControlItem12.Location = New System.Drawing.Point(394, 0)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(539, 549)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 441)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(394, 0)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(394, 10)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(394, 66)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(4, 326)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(326, 38)
        Me.btnPrint.StyleController = Me.LayoutControl2
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.Text = "چاپ پیش فاکتور قبض ها"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.tsSendSMS)
        Me.LayoutControl2.Controls.Add(Me.tsWithNoCharge)
        Me.LayoutControl2.Controls.Add(Me.MemoExEditDueAdditionalTitleCustomText)
        Me.LayoutControl2.Controls.Add(Me.rdgrpDueAdditionalTitleHow)
        Me.LayoutControl2.Controls.Add(Me.cmbResidenceType)
        Me.LayoutControl2.Controls.Add(Me.LabelControl1)
        Me.LayoutControl2.Controls.Add(Me.txtRoundAmount)
        Me.LayoutControl2.Controls.Add(Me.tsRoundValue)
        Me.LayoutControl2.Controls.Add(Me.cmbDueFor)
        Me.LayoutControl2.Controls.Add(Me.btnPrint)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup3
        Me.LayoutControl2.Size = New System.Drawing.Size(334, 542)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'tsSendSMS
        '
        Me.tsSendSMS.EditValue = True
        Me.tsSendSMS.Location = New System.Drawing.Point(4, 298)
        Me.tsSendSMS.Name = "tsSendSMS"
        Me.tsSendSMS.Properties.OffText = "خیر"
        Me.tsSendSMS.Properties.OnText = "بلی"
        Me.tsSendSMS.Size = New System.Drawing.Size(159, 24)
        Me.tsSendSMS.StyleController = Me.LayoutControl2
        Me.tsSendSMS.TabIndex = 101
        '
        'tsWithNoCharge
        '
        Me.tsWithNoCharge.Location = New System.Drawing.Point(4, 4)
        Me.tsWithNoCharge.Name = "tsWithNoCharge"
        Me.tsWithNoCharge.Properties.OffText = "خیر"
        Me.tsWithNoCharge.Properties.OnText = "بلی"
        Me.tsWithNoCharge.Size = New System.Drawing.Size(159, 24)
        Me.tsWithNoCharge.StyleController = Me.LayoutControl2
        Me.tsWithNoCharge.TabIndex = 95
        '
        'MemoExEditDueAdditionalTitleCustomText
        '
        Me.MemoExEditDueAdditionalTitleCustomText.Location = New System.Drawing.Point(4, 214)
        Me.MemoExEditDueAdditionalTitleCustomText.Name = "MemoExEditDueAdditionalTitleCustomText"
        Me.MemoExEditDueAdditionalTitleCustomText.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditDueAdditionalTitleCustomText.Properties.ShowIcon = False
        Me.MemoExEditDueAdditionalTitleCustomText.Size = New System.Drawing.Size(326, 20)
        Me.MemoExEditDueAdditionalTitleCustomText.StyleController = Me.LayoutControl2
        Me.MemoExEditDueAdditionalTitleCustomText.TabIndex = 100
        '
        'rdgrpDueAdditionalTitleHow
        '
        Me.rdgrpDueAdditionalTitleHow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdgrpDueAdditionalTitleHow.Location = New System.Drawing.Point(7, 101)
        Me.rdgrpDueAdditionalTitleHow.Name = "rdgrpDueAdditionalTitleHow"
        Me.rdgrpDueAdditionalTitleHow.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "نمایش زمان حضور فرد در این واحد"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "نمایش بازه تاریخی سرشکن هزینه"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "متن دلخواه")})
        Me.rdgrpDueAdditionalTitleHow.Size = New System.Drawing.Size(320, 90)
        Me.rdgrpDueAdditionalTitleHow.StyleController = Me.LayoutControl2
        Me.rdgrpDueAdditionalTitleHow.TabIndex = 99
        '
        'cmbResidenceType
        '
        Me.cmbResidenceType.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbResidenceType.EditValue = "جمع طول مدت حضور"
        Me.cmbResidenceType.Location = New System.Drawing.Point(4, 56)
        Me.cmbResidenceType.Name = "cmbResidenceType"
        Me.cmbResidenceType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbResidenceType.Properties.Items.AddRange(New Object() {"جمع طول مدت حضور", "محاسبه مستقل هر دوره", "بازه مشخص میان دو تاریخ"})
        Me.cmbResidenceType.Properties.NullValuePrompt = "گروه را انتخاف کنید"
        Me.cmbResidenceType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbResidenceType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbResidenceType.Size = New System.Drawing.Size(249, 20)
        Me.cmbResidenceType.StyleController = Me.LayoutControl2
        Me.cmbResidenceType.TabIndex = 98
        Me.cmbResidenceType.Tag = "False"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(4, 266)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(17, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl2
        Me.LabelControl1.TabIndex = 96
        Me.LabelControl1.Text = "و به"
        '
        'txtRoundAmount
        '
        Me.txtRoundAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRoundAmount.EditValue = "1000"
        Me.txtRoundAmount.Location = New System.Drawing.Point(25, 266)
        Me.txtRoundAmount.Name = "txtRoundAmount"
        Me.txtRoundAmount.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.txtRoundAmount.Properties.Appearance.Options.UseFont = True
        Me.txtRoundAmount.Properties.DisplayFormat.FormatString = "n0"
        Me.txtRoundAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtRoundAmount.Properties.Mask.EditMask = "n0"
        Me.txtRoundAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtRoundAmount.Size = New System.Drawing.Size(138, 28)
        Me.txtRoundAmount.StyleController = Me.LayoutControl2
        Me.txtRoundAmount.TabIndex = 95
        '
        'tsRoundValue
        '
        Me.tsRoundValue.EditValue = True
        Me.tsRoundValue.Location = New System.Drawing.Point(4, 238)
        Me.tsRoundValue.Name = "tsRoundValue"
        Me.tsRoundValue.Properties.OffText = "خیر"
        Me.tsRoundValue.Properties.OnText = "بلی"
        Me.tsRoundValue.Size = New System.Drawing.Size(159, 24)
        Me.tsRoundValue.StyleController = Me.LayoutControl2
        Me.tsRoundValue.TabIndex = 94
        '
        'cmbDueFor
        '
        Me.cmbDueFor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDueFor.EditValue = "هر شخص در این واحد"
        Me.cmbDueFor.Location = New System.Drawing.Point(4, 32)
        Me.cmbDueFor.Name = "cmbDueFor"
        Me.cmbDueFor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDueFor.Properties.Items.AddRange(New Object() {"هر شخص در این واحد", "انتخاب تیپ سکونت در واحد", "کل اعضای این واحد"})
        Me.cmbDueFor.Properties.NullValuePrompt = "گروه را انتخاف کنید"
        Me.cmbDueFor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDueFor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbDueFor.Size = New System.Drawing.Size(250, 20)
        Me.cmbDueFor.StyleController = Me.LayoutControl2
        Me.cmbDueFor.TabIndex = 43
        Me.cmbDueFor.Tag = "False"
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciDuesFor, Me.EmptySpaceItem8, Me.lciRoundValues, Me.lciRoundAmount, Me.LayoutControlItem10, Me.LayoutControlItem13, Me.lciResidenceType, Me.LayoutControlGroup4, Me.lciDueAdditionalTitleCustomText, Me.LayoutControlItem14, Me.lciSendSMS})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(334, 542)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'lciDuesFor
        '
        Me.lciDuesFor.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciDuesFor.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lciDuesFor.Control = Me.cmbDueFor
        Me.lciDuesFor.Location = New System.Drawing.Point(0, 28)
        Me.lciDuesFor.Name = "lciDuesFor"
        Me.lciDuesFor.Size = New System.Drawing.Size(330, 24)
        Me.lciDuesFor.Text = "محاسبه قبض برای قبوض"
        Me.lciDuesFor.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciDuesFor.TextSize = New System.Drawing.Size(71, 13)
        Me.lciDuesFor.TextToControlDistance = 5
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 364)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(330, 174)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciRoundValues
        '
        Me.lciRoundValues.Control = Me.tsRoundValue
        Me.lciRoundValues.Location = New System.Drawing.Point(0, 234)
        Me.lciRoundValues.Name = "lciRoundValues"
        Me.lciRoundValues.Size = New System.Drawing.Size(330, 28)
        Me.lciRoundValues.Text = "گرد کردن مبلغ قبوض"
        Me.lciRoundValues.TextSize = New System.Drawing.Size(164, 13)
        '
        'lciRoundAmount
        '
        Me.lciRoundAmount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRoundAmount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lciRoundAmount.Control = Me.txtRoundAmount
        Me.lciRoundAmount.Location = New System.Drawing.Point(21, 262)
        Me.lciRoundAmount.Name = "lciRoundAmount"
        Me.lciRoundAmount.Size = New System.Drawing.Size(309, 32)
        Me.lciRoundAmount.Text = "مبلغ واحد گرد کردن"
        Me.lciRoundAmount.TextSize = New System.Drawing.Size(164, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.LabelControl1
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 262)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(21, 32)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnPrint
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 322)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(330, 42)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'lciResidenceType
        '
        Me.lciResidenceType.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciResidenceType.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lciResidenceType.Control = Me.cmbResidenceType
        Me.lciResidenceType.Enabled = False
        Me.lciResidenceType.Location = New System.Drawing.Point(0, 52)
        Me.lciResidenceType.Name = "lciResidenceType"
        Me.lciResidenceType.Size = New System.Drawing.Size(330, 24)
        Me.lciResidenceType.Text = "نحوه حضور شخص در واحد"
        Me.lciResidenceType.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciResidenceType.TextSize = New System.Drawing.Size(72, 13)
        Me.lciResidenceType.TextToControlDistance = 5
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 76)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(330, 118)
        Me.LayoutControlGroup4.Text = "نمایش بازه/مدت حضور در قبض"
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.rdgrpDueAdditionalTitleHow
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(324, 94)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'lciDueAdditionalTitleCustomText
        '
        Me.lciDueAdditionalTitleCustomText.Control = Me.MemoExEditDueAdditionalTitleCustomText
        Me.lciDueAdditionalTitleCustomText.Enabled = False
        Me.lciDueAdditionalTitleCustomText.Location = New System.Drawing.Point(0, 194)
        Me.lciDueAdditionalTitleCustomText.Name = "lciDueAdditionalTitleCustomText"
        Me.lciDueAdditionalTitleCustomText.Size = New System.Drawing.Size(330, 40)
        Me.lciDueAdditionalTitleCustomText.Text = "متن نمایش داده شده در قبض"
        Me.lciDueAdditionalTitleCustomText.TextLocation = DevExpress.Utils.Locations.Top
        Me.lciDueAdditionalTitleCustomText.TextSize = New System.Drawing.Size(164, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.tsWithNoCharge
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(330, 28)
        Me.LayoutControlItem14.Text = "بدون محاسبه در هزینه ها"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(164, 13)
        '
        'lciSendSMS
        '
        Me.lciSendSMS.Control = Me.tsSendSMS
        Me.lciSendSMS.Location = New System.Drawing.Point(0, 294)
        Me.lciSendSMS.Name = "lciSendSMS"
        Me.lciSendSMS.Size = New System.Drawing.Size(330, 28)
        Me.lciSendSMS.Text = "ارسال پیام کوتاه به قبوض سرشکن شده"
        Me.lciSendSMS.TextSize = New System.Drawing.Size(164, 13)
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.UseLayoutRightToLeftSetting
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(953, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 569)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("b20c9060-1d95-407f-bac1-b400b54cb366")
        Me.DockPanel1.Image = CType(resources.GetObject("DockPanel1.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockFill = False
        Me.DockPanel1.Options.AllowDockLeft = False
        Me.DockPanel1.Options.AllowDockTop = False
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.FloatOnDblClick = False
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(343, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(343, 569)
        Me.DockPanel1.TabText = "پنل تنظیمات"
        Me.DockPanel1.Text = "پنل تنظیمات"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(334, 542)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'ToggleSwitch1
        '
        Me.ToggleSwitch1.EditValue = True
        Me.ToggleSwitch1.Location = New System.Drawing.Point(4, 219)
        Me.ToggleSwitch1.Name = "ToggleSwitch1"
        Me.ToggleSwitch1.Properties.OffText = "خیر"
        Me.ToggleSwitch1.Properties.OnText = "بلی"
        Me.ToggleSwitch1.Size = New System.Drawing.Size(142, 24)
        Me.ToggleSwitch1.StyleController = Me.LayoutControl2
        Me.ToggleSwitch1.TabIndex = 94
        '
        'optHazinehDevideByParameter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(991, 569)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.MinimumSize = New System.Drawing.Size(780, 400)
        Me.Name = "optHazinehDevideByParameter"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "محاسبه هزینه های تقسیمی"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdPortions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewPortions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cmbAutoPayCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAutoPay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSpecDeadline.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupUsage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoCostComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExpType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCostDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSpecDeadlineDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSMSWillBeSent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAutoPayCondition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tsSendSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithNoCharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditDueAdditionalTitleCustomText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpDueAdditionalTitleHow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbResidenceType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRoundAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsRoundValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDueFor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDuesFor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRoundValues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRoundAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciResidenceType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDueAdditionalTitleCustomText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdPortions As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewPortions As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colUnitIdnew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPostionOfUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDaysNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxGroups As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Public WithEvents txtGroup As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CalcEditCostValue As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents MemoCostComment As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtCostDate As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtGroupUsage As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtExpType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbDueFor As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciDuesFor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents tsRoundValue As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciRoundValues As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtRoundAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciRoundAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerDueDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnHowDevide As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DuesKindSelector1 As Zenrerix.DuesKindSelector
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colPersonId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbResidenceType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciResidenceType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemSearchLookUpEditUnits As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemSearchLookUpEditPersons As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents chkSpecDeadline As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerSpecDeadline As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciSpecDeadlineDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rdgrpDueAdditionalTitleHow As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents MemoExEditDueAdditionalTitleCustomText As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents lciDueAdditionalTitleCustomText As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ToggleSwitch1 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents tsWithNoCharge As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents chkAutoPay As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbAutoPayCondition As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciAutoPayCondition As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblSMSWillBeSent As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents tsSendSMS As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciSendSMS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
