Partial Class optHazinehDevideByUsage
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optHazinehDevideByUsage))
        Dim serializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitUsage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnCostPriceRange = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbAutoPayCondition = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkAutoPay = New DevExpress.XtraEditors.CheckEdit()
        Me.CalcEditSubscription = New DevExpress.XtraEditors.CalcEdit()
        Me.chkDivideSubscriptionSeparately = New DevExpress.XtraEditors.CheckEdit()
        Me.PersianDatePickerSpecDeadline = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerDueDate = New PersianDatePicker.PersianDatePicker()
        Me.chkSpecDeadline = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.DuesKindSelector1 = New Zenrerix.DuesKindSelector()
        Me.txtCoeff = New DevExpress.XtraEditors.TextEdit()
        Me.btnUsageByCounter = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCalc = New DevExpress.XtraEditors.SimpleButton()
        Me.txtGroupUsage = New DevExpress.XtraEditors.TextEdit()
        Me.txtExpType = New DevExpress.XtraEditors.TextEdit()
        Me.CalcEditCostValue = New DevExpress.XtraEditors.CalcEdit()
        Me.rdgrpCalcCostType = New DevExpress.XtraEditors.RadioGroup()
        Me.txtCostDate = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciCoeff = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem10 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciDivideSubscriptionSeparately = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciCostPriceRange = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSpecDeadlineDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAutoPayCondition = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblSMSWillBeSent = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsSendSMS = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRoundAmount = New DevExpress.XtraEditors.TextEdit()
        Me.tsRoundValue = New DevExpress.XtraEditors.ToggleSwitch()
        Me.rdgrpOtherExpenseKindHow = New DevExpress.XtraEditors.RadioGroup()
        Me.cmbDueFor = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDuesFor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lcgDueAdditionalTitleHowTo = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciOtherExpenseKindHow = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRoundValues = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRoundAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSendSMS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.lblInsertedMessage = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.cmbAutoPayCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAutoPay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditSubscription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDivideSubscriptionSeparately.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSpecDeadline.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoeff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupUsage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpCalcCostType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCostDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCoeff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDivideSubscriptionSeparately, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCostPriceRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSpecDeadlineDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAutoPayCondition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSMSWillBeSent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.tsSendSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoundAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsRoundValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpOtherExpenseKindHow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDueFor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDuesFor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgDueAdditionalTitleHowTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciOtherExpenseKindHow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRoundValues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRoundAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "DataTable1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl1.EmbeddedNavigator.TextStringFormat = "گزارش {0} از {1}"
        Me.GridControl1.Location = New System.Drawing.Point(385, 205)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxGroups})
        Me.GridControl1.Size = New System.Drawing.Size(526, 334)
        Me.GridControl1.TabIndex = 6
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2, Me.DataColumn3, Me.DataColumn1, Me.DataColumn4, Me.DataColumn5})
        Me.DataTable1.TableName = "DataTable1"
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "Amount"
        Me.DataColumn2.ColumnName = "Amount"
        Me.DataColumn2.DataType = GetType(Double)
        '
        'DataColumn3
        '
        Me.DataColumn3.Caption = "UnitUsage"
        Me.DataColumn3.ColumnName = "UnitUsage"
        Me.DataColumn3.DataType = GetType(Double)
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "UnitName"
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "GroupName"
        Me.DataColumn4.ColumnName = "GroupName"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "ID"
        Me.DataColumn5.DataType = GetType(Integer)
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitName, Me.colAmount, Me.colUnitUsage, Me.colGroupName, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colUnitName
        '
        Me.colUnitName.AppearanceCell.Options.UseTextOptions = True
        Me.colUnitName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnitName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitName.Caption = "واحد"
        Me.colUnitName.FieldName = "UnitName"
        Me.colUnitName.Name = "colUnitName"
        Me.colUnitName.OptionsColumn.AllowEdit = False
        Me.colUnitName.OptionsColumn.ReadOnly = True
        Me.colUnitName.Visible = True
        Me.colUnitName.VisibleIndex = 1
        Me.colUnitName.Width = 195
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "سهم تعلق گرفته"
        Me.colAmount.DisplayFormat.FormatString = "###,###,###,##0"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.MaxWidth = 250
        Me.colAmount.MinWidth = 250
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "مجموع : {0}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 3
        Me.colAmount.Width = 250
        '
        'colUnitUsage
        '
        Me.colUnitUsage.AppearanceCell.Options.UseTextOptions = True
        Me.colUnitUsage.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnitUsage.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitUsage.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitUsage.Caption = "مقدار مصرف"
        Me.colUnitUsage.DisplayFormat.FormatString = "###,##0.##"
        Me.colUnitUsage.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUnitUsage.FieldName = "UnitUsage"
        Me.colUnitUsage.Name = "colUnitUsage"
        Me.colUnitUsage.OptionsColumn.AllowEdit = False
        Me.colUnitUsage.OptionsColumn.ReadOnly = True
        Me.colUnitUsage.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UnitUsage", "مجموع {0}")})
        Me.colUnitUsage.Visible = True
        Me.colUnitUsage.VisibleIndex = 2
        Me.colUnitUsage.Width = 336
        '
        'colGroupName
        '
        Me.colGroupName.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroupName.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupName.Caption = "گروه"
        Me.colGroupName.FieldName = "GroupName"
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.OptionsColumn.AllowEdit = False
        Me.colGroupName.OptionsColumn.ReadOnly = True
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 0
        Me.colGroupName.Width = 136
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "ID"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.AppearanceDropDown.Options.UseTextOptions = True
        Me.RepositoryItemImageComboBoxGroups.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 501)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(108, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "انصراف"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.btnCostPriceRange)
        Me.LayoutControl1.Controls.Add(Me.cmbAutoPayCondition)
        Me.LayoutControl1.Controls.Add(Me.chkAutoPay)
        Me.LayoutControl1.Controls.Add(Me.CalcEditSubscription)
        Me.LayoutControl1.Controls.Add(Me.chkDivideSubscriptionSeparately)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerSpecDeadline)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDueDate)
        Me.LayoutControl1.Controls.Add(Me.chkSpecDeadline)
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.DuesKindSelector1)
        Me.LayoutControl1.Controls.Add(Me.txtCoeff)
        Me.LayoutControl1.Controls.Add(Me.btnUsageByCounter)
        Me.LayoutControl1.Controls.Add(Me.btnSave)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnCalc)
        Me.LayoutControl1.Controls.Add(Me.txtGroupUsage)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Controls.Add(Me.txtExpType)
        Me.LayoutControl1.Controls.Add(Me.CalcEditCostValue)
        Me.LayoutControl1.Controls.Add(Me.rdgrpCalcCostType)
        Me.LayoutControl1.Controls.Add(Me.txtCostDate)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(564, 307, 450, 400)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(923, 551)
        Me.LayoutControl1.TabIndex = 40
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnCostPriceRange
        '
        Me.btnCostPriceRange.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCostPriceRange.Location = New System.Drawing.Point(270, 179)
        Me.btnCostPriceRange.Name = "btnCostPriceRange"
        Me.btnCostPriceRange.Size = New System.Drawing.Size(111, 22)
        Me.btnCostPriceRange.StyleController = Me.LayoutControl1
        Me.btnCostPriceRange.TabIndex = 90
        Me.btnCostPriceRange.Text = "لیست نرخ ها..."
        '
        'cmbAutoPayCondition
        '
        Me.cmbAutoPayCondition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAutoPayCondition.Location = New System.Drawing.Point(15, 355)
        Me.cmbAutoPayCondition.Name = "cmbAutoPayCondition"
        Me.cmbAutoPayCondition.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbAutoPayCondition.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbAutoPayCondition.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cmbAutoPayCondition.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAutoPayCondition.Properties.Items.AddRange(New Object() {"تاثیر نداشتن", "اتکا بر تسویه"})
        Me.cmbAutoPayCondition.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAutoPayCondition.Size = New System.Drawing.Size(363, 20)
        Me.cmbAutoPayCondition.StyleController = Me.LayoutControl1
        Me.cmbAutoPayCondition.TabIndex = 95
        '
        'chkAutoPay
        '
        Me.chkAutoPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAutoPay.AutoSizeInLayoutControl = True
        Me.chkAutoPay.Location = New System.Drawing.Point(15, 326)
        Me.chkAutoPay.Name = "chkAutoPay"
        Me.chkAutoPay.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkAutoPay.Properties.Appearance.Options.UseFont = True
        Me.chkAutoPay.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAutoPay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAutoPay.Properties.Caption = "درصورت تسویه برای این مورد فاکتور صادر شود"
        Me.chkAutoPay.Size = New System.Drawing.Size(363, 25)
        Me.chkAutoPay.StyleController = Me.LayoutControl1
        Me.chkAutoPay.TabIndex = 95
        '
        'CalcEditSubscription
        '
        Me.CalcEditSubscription.Location = New System.Drawing.Point(301, 65)
        Me.CalcEditSubscription.Name = "CalcEditSubscription"
        Me.CalcEditSubscription.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditSubscription.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditSubscription.Properties.Mask.EditMask = "###,###,###,##0"
        Me.CalcEditSubscription.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditSubscription.Properties.MaxLength = 12
        Me.CalcEditSubscription.Properties.ReadOnly = True
        Me.CalcEditSubscription.Size = New System.Drawing.Size(187, 20)
        Me.CalcEditSubscription.StyleController = Me.LayoutControl1
        Me.CalcEditSubscription.TabIndex = 92
        '
        'chkDivideSubscriptionSeparately
        '
        Me.chkDivideSubscriptionSeparately.AutoSizeInLayoutControl = True
        Me.chkDivideSubscriptionSeparately.Location = New System.Drawing.Point(606, 92)
        Me.chkDivideSubscriptionSeparately.Name = "chkDivideSubscriptionSeparately"
        Me.chkDivideSubscriptionSeparately.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkDivideSubscriptionSeparately.Properties.Appearance.Options.UseFont = True
        Me.chkDivideSubscriptionSeparately.Properties.Appearance.Options.UseTextOptions = True
        Me.chkDivideSubscriptionSeparately.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkDivideSubscriptionSeparately.Properties.Caption = "تقسیم اشتراک به صورت مجزا"
        Me.chkDivideSubscriptionSeparately.Size = New System.Drawing.Size(305, 25)
        Me.chkDivideSubscriptionSeparately.StyleController = Me.LayoutControl1
        Me.chkDivideSubscriptionSeparately.TabIndex = 101
        '
        'PersianDatePickerSpecDeadline
        '
        Me.PersianDatePickerSpecDeadline.EnterMoveNextControl = False
        Me.PersianDatePickerSpecDeadline.LoadEmpty = False
        Me.PersianDatePickerSpecDeadline.Location = New System.Drawing.Point(15, 292)
        Me.PersianDatePickerSpecDeadline.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerSpecDeadline.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerSpecDeadline.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerSpecDeadline.Name = "PersianDatePickerSpecDeadline"
        Me.PersianDatePickerSpecDeadline.ReadOnly = False
        Me.PersianDatePickerSpecDeadline.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerSpecDeadline.Serial = ""
        Me.PersianDatePickerSpecDeadline.Size = New System.Drawing.Size(261, 30)
        Me.PersianDatePickerSpecDeadline.TabIndex = 96
        '
        'PersianDatePickerDueDate
        '
        Me.PersianDatePickerDueDate.EnterMoveNextControl = False
        Me.PersianDatePickerDueDate.LoadEmpty = False
        Me.PersianDatePickerDueDate.Location = New System.Drawing.Point(15, 258)
        Me.PersianDatePickerDueDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDueDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDueDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerDueDate.Name = "PersianDatePickerDueDate"
        Me.PersianDatePickerDueDate.ReadOnly = False
        Me.PersianDatePickerDueDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDueDate.Serial = ""
        Me.PersianDatePickerDueDate.Size = New System.Drawing.Size(306, 30)
        Me.PersianDatePickerDueDate.TabIndex = 90
        '
        'chkSpecDeadline
        '
        Me.chkSpecDeadline.AutoSizeInLayoutControl = True
        Me.chkSpecDeadline.Location = New System.Drawing.Point(280, 292)
        Me.chkSpecDeadline.Name = "chkSpecDeadline"
        Me.chkSpecDeadline.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkSpecDeadline.Properties.Appearance.Options.UseFont = True
        Me.chkSpecDeadline.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSpecDeadline.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSpecDeadline.Properties.Caption = " زمان پرداخت دلخواه"
        Me.chkSpecDeadline.Size = New System.Drawing.Size(98, 25)
        Me.chkSpecDeadline.StyleController = Me.LayoutControl1
        Me.chkSpecDeadline.TabIndex = 100
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(15, 33)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = True
        Me.GroupSelector1.Size = New System.Drawing.Size(257, 28)
        Me.GroupSelector1.TabIndex = 98
        '
        'DuesKindSelector1
        '
        Me.DuesKindSelector1.CanClear = True
        Me.DuesKindSelector1.EditValue = New Integer?(0)
        Me.DuesKindSelector1.Location = New System.Drawing.Point(15, 226)
        Me.DuesKindSelector1.Margin = New System.Windows.Forms.Padding(0)
        Me.DuesKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.DuesKindSelector1.Name = "DuesKindSelector1"
        Me.DuesKindSelector1.ReadOnly = False
        Me.DuesKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DuesKindSelector1.Size = New System.Drawing.Size(301, 28)
        Me.DuesKindSelector1.TabIndex = 97
        Me.DuesKindSelector1.WithSystemDuesTypes = False
        '
        'txtCoeff
        '
        Me.txtCoeff.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCoeff.EditValue = "1"
        Me.txtCoeff.Location = New System.Drawing.Point(270, 121)
        Me.txtCoeff.Name = "txtCoeff"
        Me.txtCoeff.Properties.Mask.EditMask = "\d+(/(\d+))?"
        Me.txtCoeff.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.txtCoeff.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCoeff.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCoeff.Size = New System.Drawing.Size(50, 20)
        Me.txtCoeff.StyleController = Me.LayoutControl1
        Me.txtCoeff.TabIndex = 42
        '
        'btnUsageByCounter
        '
        Me.btnUsageByCounter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUsageByCounter.Image = CType(resources.GetObject("btnUsageByCounter.Image"), System.Drawing.Image)
        Me.btnUsageByCounter.Location = New System.Drawing.Point(12, 121)
        Me.btnUsageByCounter.Name = "btnUsageByCounter"
        Me.btnUsageByCounter.Size = New System.Drawing.Size(220, 38)
        Me.btnUsageByCounter.StyleController = Me.LayoutControl1
        Me.btnUsageByCounter.TabIndex = 42
        Me.btnUsageByCounter.Text = "محاسبه مصرف بر اساس کنتور"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(15, 379)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(363, 51)
        Me.btnSave.StyleController = Me.LayoutControl1
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "ثبت"
        '
        'btnCalc
        '
        Me.btnCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCalc.Image = CType(resources.GetObject("btnCalc.Image"), System.Drawing.Image)
        Me.btnCalc.Location = New System.Drawing.Point(12, 163)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(220, 38)
        Me.btnCalc.StyleController = Me.LayoutControl1
        Me.btnCalc.TabIndex = 7
        Me.btnCalc.Text = "محاسبه مصرف"
        '
        'txtGroupUsage
        '
        Me.txtGroupUsage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGroupUsage.EditValue = ""
        Me.txtGroupUsage.Location = New System.Drawing.Point(15, 65)
        Me.txtGroupUsage.Name = "txtGroupUsage"
        Me.txtGroupUsage.Properties.Mask.EditMask = "System.String"
        Me.txtGroupUsage.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtGroupUsage.Properties.ReadOnly = True
        Me.txtGroupUsage.Size = New System.Drawing.Size(219, 20)
        Me.txtGroupUsage.StyleController = Me.LayoutControl1
        Me.txtGroupUsage.TabIndex = 38
        '
        'txtExpType
        '
        Me.txtExpType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExpType.EditValue = ""
        Me.txtExpType.Location = New System.Drawing.Point(528, 33)
        Me.txtExpType.Name = "txtExpType"
        Me.txtExpType.Properties.Mask.EditMask = "System.String"
        Me.txtExpType.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtExpType.Properties.ReadOnly = True
        Me.txtExpType.Size = New System.Drawing.Size(331, 20)
        Me.txtExpType.StyleController = Me.LayoutControl1
        Me.txtExpType.TabIndex = 40
        '
        'CalcEditCostValue
        '
        Me.CalcEditCostValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditCostValue.Location = New System.Drawing.Point(528, 65)
        Me.CalcEditCostValue.Name = "CalcEditCostValue"
        Me.CalcEditCostValue.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditCostValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditCostValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), serializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.CalcEditCostValue.Properties.DisplayFormat.FormatString = "###,###,###,##0"
        Me.CalcEditCostValue.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEditCostValue.Properties.Mask.EditMask = "###,###,###,##0"
        Me.CalcEditCostValue.Properties.ReadOnly = True
        Me.CalcEditCostValue.Size = New System.Drawing.Size(355, 20)
        Me.CalcEditCostValue.StyleController = Me.LayoutControl1
        Me.CalcEditCostValue.TabIndex = 12
        '
        'rdgrpCalcCostType
        '
        Me.rdgrpCalcCostType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdgrpCalcCostType.Location = New System.Drawing.Point(385, 121)
        Me.rdgrpCalcCostType.Name = "rdgrpCalcCostType"
        Me.rdgrpCalcCostType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "گروهي"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "انفرادي"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "انفرادي با ضریب")})
        Me.rdgrpCalcCostType.Size = New System.Drawing.Size(526, 80)
        Me.rdgrpCalcCostType.StyleController = Me.LayoutControl1
        Me.rdgrpCalcCostType.TabIndex = 1
        '
        'txtCostDate
        '
        Me.txtCostDate.EditValue = ""
        Me.txtCostDate.Location = New System.Drawing.Point(301, 33)
        Me.txtCostDate.Name = "txtCostDate"
        Me.txtCostDate.Properties.Mask.EditMask = "System.String"
        Me.txtCostDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCostDate.Properties.ReadOnly = True
        Me.txtCostDate.Size = New System.Drawing.Size(197, 20)
        Me.txtCostDate.StyleController = Me.LayoutControl1
        Me.txtCostDate.TabIndex = 2
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlItem7, Me.LayoutControlItem12, Me.EmptySpaceItem5, Me.lciCoeff, Me.EmptySpaceItem10, Me.lciDivideSubscriptionSeparately, Me.EmptySpaceItem1, Me.lciCostPriceRange, Me.LayoutControlGroup4, Me.LayoutControlItem14, Me.EmptySpaceItem3, Me.LayoutControlItem16, Me.LayoutControlItem15, Me.EmptySpaceItem2, Me.EmptySpaceItem4})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(923, 551)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem9, Me.LayoutControlItem5, Me.LayoutControlItem8, Me.LayoutControlItem4})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(903, 80)
        Me.LayoutControlGroup2.Text = "مشخصات هزینه"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.txtExpType
        Me.LayoutControlItem1.Location = New System.Drawing.Point(513, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(384, 32)
        Me.LayoutControlItem1.Text = "نوع هزینه :"
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(44, 13)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.txtCostDate
        Me.LayoutControlItem2.Location = New System.Drawing.Point(286, 0)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(227, 24)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(227, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(227, 32)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "تاریخ : "
        Me.LayoutControlItem2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(21, 13)
        Me.LayoutControlItem2.TextToControlDistance = 5
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem9.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem9.Control = Me.GroupSelector1
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.MaxSize = New System.Drawing.Size(286, 32)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(286, 32)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(286, 32)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.Text = "گروه"
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(20, 13)
        Me.LayoutControlItem9.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.txtGroupUsage
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(286, 24)
        Me.LayoutControlItem5.Text = "مصرف واحدهای گروه : "
        Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(58, 13)
        Me.LayoutControlItem5.TextToControlDistance = 5
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem8.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem8.Control = Me.CalcEditSubscription
        Me.LayoutControlItem8.Location = New System.Drawing.Point(286, 32)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(227, 24)
        Me.LayoutControlItem8.Text = "مبلغ اشتراک ازاء هر دوره : "
        Me.LayoutControlItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(31, 13)
        Me.LayoutControlItem8.TextToControlDistance = 5
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.CalcEditCostValue
        Me.LayoutControlItem4.Location = New System.Drawing.Point(513, 32)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(384, 24)
        Me.LayoutControlItem4.Text = "مبلغ هزینه :"
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(20, 13)
        Me.LayoutControlItem4.TextToControlDistance = 5
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.rdgrpCalcCostType
        Me.LayoutControlItem7.Location = New System.Drawing.Point(373, 109)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(530, 84)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(530, 84)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(530, 84)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.GridControl1
        Me.LayoutControlItem12.Location = New System.Drawing.Point(373, 193)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(530, 338)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 80)
        Me.EmptySpaceItem5.MaxSize = New System.Drawing.Size(224, 0)
        Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(224, 10)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(224, 29)
        Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciCoeff
        '
        Me.lciCoeff.Control = Me.txtCoeff
        Me.lciCoeff.Location = New System.Drawing.Point(258, 109)
        Me.lciCoeff.Name = "lciCoeff"
        Me.lciCoeff.Size = New System.Drawing.Size(115, 24)
        Me.lciCoeff.Text = "ضریب انفرادی :"
        Me.lciCoeff.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciCoeff.TextSize = New System.Drawing.Size(56, 13)
        Me.lciCoeff.TextToControlDistance = 5
        '
        'EmptySpaceItem10
        '
        Me.EmptySpaceItem10.AllowHotTrack = False
        Me.EmptySpaceItem10.Location = New System.Drawing.Point(258, 133)
        Me.EmptySpaceItem10.MaxSize = New System.Drawing.Size(115, 0)
        Me.EmptySpaceItem10.MinSize = New System.Drawing.Size(115, 10)
        Me.EmptySpaceItem10.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Size = New System.Drawing.Size(115, 34)
        Me.EmptySpaceItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciDivideSubscriptionSeparately
        '
        Me.lciDivideSubscriptionSeparately.Control = Me.chkDivideSubscriptionSeparately
        Me.lciDivideSubscriptionSeparately.Location = New System.Drawing.Point(594, 80)
        Me.lciDivideSubscriptionSeparately.Name = "lciDivideSubscriptionSeparately"
        Me.lciDivideSubscriptionSeparately.Size = New System.Drawing.Size(309, 29)
        Me.lciDivideSubscriptionSeparately.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDivideSubscriptionSeparately.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(258, 80)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(336, 29)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciCostPriceRange
        '
        Me.lciCostPriceRange.Control = Me.btnCostPriceRange
        Me.lciCostPriceRange.Location = New System.Drawing.Point(258, 167)
        Me.lciCostPriceRange.Name = "lciCostPriceRange"
        Me.lciCostPriceRange.Size = New System.Drawing.Size(115, 26)
        Me.lciCostPriceRange.TextSize = New System.Drawing.Size(0, 0)
        Me.lciCostPriceRange.TextVisible = False
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem20, Me.LayoutControlItem10, Me.lciSpecDeadlineDate, Me.LayoutControlItem6, Me.LayoutControlItem3, Me.lciAutoPayCondition, Me.LayoutControlItem18, Me.lblSMSWillBeSent})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 193)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(373, 249)
        Me.LayoutControlGroup4.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup4.Text = "وضعیت صدور فاکتور"
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem20.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem20.Control = Me.DuesKindSelector1
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem20.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem20.MinSize = New System.Drawing.Size(116, 32)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(367, 32)
        Me.LayoutControlItem20.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem20.Text = "عنوان در صورتحساب : "
        Me.LayoutControlItem20.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(57, 13)
        Me.LayoutControlItem20.TextToControlDistance = 5
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem10.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem10.Control = Me.PersianDatePickerDueDate
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(367, 34)
        Me.LayoutControlItem10.Text = "تاریخ سررسید : "
        Me.LayoutControlItem10.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(52, 13)
        Me.LayoutControlItem10.TextToControlDistance = 5
        '
        'lciSpecDeadlineDate
        '
        Me.lciSpecDeadlineDate.Control = Me.PersianDatePickerSpecDeadline
        Me.lciSpecDeadlineDate.Enabled = False
        Me.lciSpecDeadlineDate.Location = New System.Drawing.Point(0, 66)
        Me.lciSpecDeadlineDate.Name = "lciSpecDeadlineDate"
        Me.lciSpecDeadlineDate.Size = New System.Drawing.Size(265, 34)
        Me.lciSpecDeadlineDate.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSpecDeadlineDate.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.chkAutoPay
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 100)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(0, 29)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(215, 29)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(367, 29)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.chkSpecDeadline
        Me.LayoutControlItem3.Location = New System.Drawing.Point(265, 66)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(102, 34)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'lciAutoPayCondition
        '
        Me.lciAutoPayCondition.Control = Me.cmbAutoPayCondition
        Me.lciAutoPayCondition.Enabled = False
        Me.lciAutoPayCondition.Location = New System.Drawing.Point(0, 129)
        Me.lciAutoPayCondition.Name = "lciAutoPayCondition"
        Me.lciAutoPayCondition.Size = New System.Drawing.Size(367, 24)
        Me.lciAutoPayCondition.TextSize = New System.Drawing.Size(0, 0)
        Me.lciAutoPayCondition.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.btnSave
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 153)
        Me.LayoutControlItem18.MaxSize = New System.Drawing.Size(0, 55)
        Me.LayoutControlItem18.MinSize = New System.Drawing.Size(166, 55)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(367, 55)
        Me.LayoutControlItem18.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'lblSMSWillBeSent
        '
        Me.lblSMSWillBeSent.AllowHotTrack = False
        Me.lblSMSWillBeSent.Location = New System.Drawing.Point(0, 208)
        Me.lblSMSWillBeSent.Name = "SimpleLabelItem1"
        Me.lblSMSWillBeSent.Size = New System.Drawing.Size(367, 17)
        Me.lblSMSWillBeSent.Text = "فاکتور و رسید پرداخت بصورت اتوماتیک به طرف حساب پیامک خواهد شد."
        Me.lblSMSWillBeSent.TextSize = New System.Drawing.Size(314, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.btnCalc
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 151)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(224, 42)
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(112, 489)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(261, 42)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnUsageByCounter
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 109)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(224, 42)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.btnClose
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 489)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(112, 42)
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 442)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(373, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(373, 10)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(373, 47)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(224, 80)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(34, 113)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(4, 247)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(337, 38)
        Me.btnPrint.StyleController = Me.LayoutControl2
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.Text = "پیش نمایش چاپ"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.tsSendSMS)
        Me.LayoutControl2.Controls.Add(Me.LabelControl1)
        Me.LayoutControl2.Controls.Add(Me.txtRoundAmount)
        Me.LayoutControl2.Controls.Add(Me.tsRoundValue)
        Me.LayoutControl2.Controls.Add(Me.rdgrpOtherExpenseKindHow)
        Me.LayoutControl2.Controls.Add(Me.cmbDueFor)
        Me.LayoutControl2.Controls.Add(Me.btnPrint)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup3
        Me.LayoutControl2.Size = New System.Drawing.Size(345, 524)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'tsSendSMS
        '
        Me.tsSendSMS.EditValue = True
        Me.tsSendSMS.Location = New System.Drawing.Point(4, 219)
        Me.tsSendSMS.Name = "tsSendSMS"
        Me.tsSendSMS.Properties.OffText = "خیر"
        Me.tsSendSMS.Properties.OnText = "بلی"
        Me.tsSendSMS.Size = New System.Drawing.Size(170, 24)
        Me.tsSendSMS.StyleController = Me.LayoutControl2
        Me.tsSendSMS.TabIndex = 102
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(4, 187)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(17, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl2
        Me.LabelControl1.TabIndex = 97
        Me.LabelControl1.Text = "ریال"
        '
        'txtRoundAmount
        '
        Me.txtRoundAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRoundAmount.EditValue = "1,000"
        Me.txtRoundAmount.Location = New System.Drawing.Point(25, 187)
        Me.txtRoundAmount.Name = "txtRoundAmount"
        Me.txtRoundAmount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtRoundAmount.Properties.Appearance.Options.UseFont = True
        Me.txtRoundAmount.Properties.DisplayFormat.FormatString = "###,###,###,##0"
        Me.txtRoundAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtRoundAmount.Properties.Mask.EditMask = "###,###,###,##0"
        Me.txtRoundAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtRoundAmount.Size = New System.Drawing.Size(149, 28)
        Me.txtRoundAmount.StyleController = Me.LayoutControl2
        Me.txtRoundAmount.TabIndex = 96
        '
        'tsRoundValue
        '
        Me.tsRoundValue.EditValue = True
        Me.tsRoundValue.Location = New System.Drawing.Point(4, 159)
        Me.tsRoundValue.Name = "tsRoundValue"
        Me.tsRoundValue.Properties.OffText = "خیر"
        Me.tsRoundValue.Properties.OnText = "بلی"
        Me.tsRoundValue.Size = New System.Drawing.Size(170, 24)
        Me.tsRoundValue.StyleController = Me.LayoutControl2
        Me.tsRoundValue.TabIndex = 95
        '
        'rdgrpOtherExpenseKindHow
        '
        Me.rdgrpOtherExpenseKindHow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdgrpOtherExpenseKindHow.Location = New System.Drawing.Point(8, 26)
        Me.rdgrpOtherExpenseKindHow.Name = "rdgrpOtherExpenseKindHow"
        Me.rdgrpOtherExpenseKindHow.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "ارسال هر فاکتور به ازاء فراخوان در کنتور"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "ارسال فاکتور اول هر ماه برای فراخوان های ماه قبل"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "ارسال یک فاکتور متمرکز در پایان بررسی کنتور برای طرف حساب"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "ارسال یک فاکتور متمرکز برای یک یا چند دوره گذشته به تعداد دوره گذشته")})
        Me.rdgrpOtherExpenseKindHow.Size = New System.Drawing.Size(329, 101)
        Me.rdgrpOtherExpenseKindHow.StyleController = Me.LayoutControl2
        Me.rdgrpOtherExpenseKindHow.TabIndex = 43
        '
        'cmbDueFor
        '
        Me.cmbDueFor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmbDueFor.EditValue = "ماهانه"
        Me.cmbDueFor.Location = New System.Drawing.Point(4, 135)
        Me.cmbDueFor.Name = "cmbDueFor"
        Me.cmbDueFor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDueFor.Properties.Items.AddRange(New Object() {"ماهانه", "یکبار"})
        Me.cmbDueFor.Properties.NullValuePrompt = "انتخاب دوره پرداخت حق عضویت"
        Me.cmbDueFor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDueFor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbDueFor.Size = New System.Drawing.Size(261, 20)
        Me.cmbDueFor.StyleController = Me.LayoutControl2
        Me.cmbDueFor.TabIndex = 43
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem13, Me.lciDuesFor, Me.EmptySpaceItem8, Me.lcgDueAdditionalTitleHowTo, Me.lciRoundValues, Me.lciRoundAmount, Me.LayoutControlItem21, Me.lciSendSMS})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(345, 524)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnPrint
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 243)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(341, 42)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'lciDuesFor
        '
        Me.lciDuesFor.Control = Me.cmbDueFor
        Me.lciDuesFor.Location = New System.Drawing.Point(0, 131)
        Me.lciDuesFor.Name = "lciDuesFor"
        Me.lciDuesFor.Size = New System.Drawing.Size(341, 24)
        Me.lciDuesFor.Text = "دوره پرداخت حق عضویت : "
        Me.lciDuesFor.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciDuesFor.TextSize = New System.Drawing.Size(71, 13)
        Me.lciDuesFor.TextToControlDistance = 5
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 285)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(341, 235)
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'lcgDueAdditionalTitleHowTo
        '
        Me.lcgDueAdditionalTitleHowTo.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciOtherExpenseKindHow})
        Me.lcgDueAdditionalTitleHowTo.Location = New System.Drawing.Point(0, 0)
        Me.lcgDueAdditionalTitleHowTo.Name = "lcgDueAdditionalTitleHowTo"
        Me.lcgDueAdditionalTitleHowTo.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.lcgDueAdditionalTitleHowTo.Size = New System.Drawing.Size(341, 131)
        Me.lcgDueAdditionalTitleHowTo.Text = "شیوه صدور فاکتور های مصرف بر اساس کنتور"
        '
        'lciOtherExpenseKindHow
        '
        Me.lciOtherExpenseKindHow.Control = Me.rdgrpOtherExpenseKindHow
        Me.lciOtherExpenseKindHow.Location = New System.Drawing.Point(0, 0)
        Me.lciOtherExpenseKindHow.MaxSize = New System.Drawing.Size(0, 105)
        Me.lciOtherExpenseKindHow.MinSize = New System.Drawing.Size(54, 105)
        Me.lciOtherExpenseKindHow.Name = "lciOtherExpenseKindHow"
        Me.lciOtherExpenseKindHow.Size = New System.Drawing.Size(333, 105)
        Me.lciOtherExpenseKindHow.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciOtherExpenseKindHow.TextSize = New System.Drawing.Size(0, 0)
        Me.lciOtherExpenseKindHow.TextVisible = False
        '
        'lciRoundValues
        '
        Me.lciRoundValues.Control = Me.tsRoundValue
        Me.lciRoundValues.Location = New System.Drawing.Point(0, 155)
        Me.lciRoundValues.Name = "lciRoundValues"
        Me.lciRoundValues.Size = New System.Drawing.Size(341, 28)
        Me.lciRoundValues.Text = "گرد کردن اعداد در تسویه : "
        Me.lciRoundValues.TextSize = New System.Drawing.Size(164, 13)
        '
        'lciRoundAmount
        '
        Me.lciRoundAmount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRoundAmount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRoundAmount.Control = Me.txtRoundAmount
        Me.lciRoundAmount.Location = New System.Drawing.Point(21, 183)
        Me.lciRoundAmount.Name = "lciRoundAmount"
        Me.lciRoundAmount.Size = New System.Drawing.Size(320, 32)
        Me.lciRoundAmount.Text = "گرد نمودن طرف حساب به ضریب های : "
        Me.lciRoundAmount.TextSize = New System.Drawing.Size(164, 13)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.LabelControl1
        Me.LayoutControlItem21.Location = New System.Drawing.Point(0, 183)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(21, 32)
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextVisible = False
        '
        'lciSendSMS
        '
        Me.lciSendSMS.Control = Me.tsSendSMS
        Me.lciSendSMS.Location = New System.Drawing.Point(0, 215)
        Me.lciSendSMS.Name = "lciSendSMS"
        Me.lciSendSMS.Size = New System.Drawing.Size(341, 28)
        Me.lciSendSMS.Text = "ارسال پیامک تسویه برای طرف حساب :"
        Me.lciSendSMS.TextSize = New System.Drawing.Size(164, 13)
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.HorizontalText
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraTreeList.TreeList", "DevExpress.XtraEditors.TextEdit", "DevExpress.XtraEditors.MemoEdit", "DevExpress.XtraEditors.LookUpEdit", "System.Windows.Forms.MonthCalendar"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(923, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 551)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("43d2199c-836d-4f3e-b925-6e48f42e067c")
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
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(354, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(354, 551)
        Me.DockPanel1.TabText = "پیش نمایش چاپ"
        Me.DockPanel1.Text = "پیش نمایش چاپ"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(345, 524)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblInsertedMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(414, 324)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(518, 40)
        Me.FlyoutPanel1.TabIndex = 88
        '
        'lblInsertedMessage
        '
        Me.lblInsertedMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblInsertedMessage.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblInsertedMessage.Appearance.Options.UseFont = True
        Me.lblInsertedMessage.Appearance.Options.UseForeColor = True
        Me.lblInsertedMessage.Appearance.Options.UseTextOptions = True
        Me.lblInsertedMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblInsertedMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblInsertedMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInsertedMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblInsertedMessage.Name = "lblInsertedMessage"
        Me.lblInsertedMessage.Size = New System.Drawing.Size(518, 40)
        Me.lblInsertedMessage.TabIndex = 1
        Me.lblInsertedMessage.Text = "درج صورتحساب با موفقیت ثبت شد :-)"
        '
        'optHazinehDevideByUsage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(961, 551)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(780, 400)
        Me.Name = "optHazinehDevideByUsage"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تخصیص هزینه بر اساس مصرف"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cmbAutoPayCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAutoPay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditSubscription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDivideSubscriptionSeparately.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSpecDeadline.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoeff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupUsage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExpType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpCalcCostType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCostDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCoeff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDivideSubscriptionSeparately, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCostPriceRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSpecDeadlineDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAutoPayCondition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSMSWillBeSent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tsSendSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRoundAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsRoundValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpOtherExpenseKindHow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDueFor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDuesFor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgDueAdditionalTitleHowTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciOtherExpenseKindHow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRoundValues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRoundAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
