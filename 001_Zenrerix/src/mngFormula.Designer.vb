<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngFormula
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngFormula))
        Dim trackBarLabel1 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim trackBarLabel2 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim trackBarLabel3 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim trackBarLabel4 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim trackBarLabel5 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim trackBarLabel6 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim trackBarLabel7 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtConstChargeValue = New DevExpress.XtraEditors.TextEdit()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.chkUseConstCharge = New DevExpress.XtraEditors.CheckEdit()
        Me.rdgrpCostType = New DevExpress.XtraEditors.RadioGroup()
        Me.chkUseCosts = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlConstCharge = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRoundValue = New DevExpress.XtraEditors.TextEdit()
        Me.chkUseRounding = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlPersonsCount = New DevExpress.XtraEditors.PanelControl()
        Me.spnMorePerson = New DevExpress.XtraEditors.SpinEdit()
        Me.chkMorePerson = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPersonsCountValue = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.chkUsePersonsCount = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlMetrazh = New DevExpress.XtraEditors.PanelControl()
        Me.spnMoreMetrazh = New DevExpress.XtraEditors.SpinEdit()
        Me.chkMoreMetrazh = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMetrazhValue = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.chkUseMetrazh = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlStage = New DevExpress.XtraEditors.PanelControl()
        Me.chkZaribxMetrazh = New DevExpress.XtraEditors.CheckEdit()
        Me.chkZaribxPerson = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.rdgrpStageType = New DevExpress.XtraEditors.RadioGroup()
        Me.txtStageValue = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.chkUseStage = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlCosts = New DevExpress.XtraEditors.PanelControl()
        Me.pnlRounding = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.chkEmptyUnit = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlEmptyUnit = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMetrazhValue4EmptyUnits = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmptyUnit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.chkAddUnitCode = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUseUnitDefaultChargeAmount = New DevExpress.XtraEditors.CheckEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.grdUnitAssets = New DevExpress.XtraGrid.GridControl()
        Me.GridViewUnitAssets = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitAssetTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxUnitAssetType = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colMoreThanToApply = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsSeasonalCharge = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsUseHijriMonth = New DevExpress.XtraEditors.ToggleSwitch()
        Me.btnResidenceStartDateTip = New DevExpress.XtraEditors.SimpleButton()
        Me.chkUseResidenceRecords = New DevExpress.XtraEditors.CheckEdit()
        Me.TrackBarChargeRegDay = New DevExpress.XtraEditors.TrackBarControl()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciChargeRegDay = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciUseResidenceStartDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciHijriMonth = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GroupSelector1 = New Global.Zenrerix.GroupSelector()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtConstChargeValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseConstCharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpCostType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseCosts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlConstCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlConstCharge.SuspendLayout()
        CType(Me.txtRoundValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseRounding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlPersonsCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPersonsCount.SuspendLayout()
        CType(Me.spnMorePerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMorePerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPersonsCountValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUsePersonsCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlMetrazh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMetrazh.SuspendLayout()
        CType(Me.spnMoreMetrazh.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMoreMetrazh.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMetrazhValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseMetrazh.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlStage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlStage.SuspendLayout()
        CType(Me.chkZaribxMetrazh.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZaribxPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpStageType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStageValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseStage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCosts.SuspendLayout()
        CType(Me.pnlRounding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRounding.SuspendLayout()
        CType(Me.chkEmptyUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlEmptyUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEmptyUnit.SuspendLayout()
        CType(Me.txtMetrazhValue4EmptyUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmptyUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.chkAddUnitCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseUnitDefaultChargeAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.grdUnitAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewUnitAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxUnitAssetType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.tsSeasonalCharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsUseHijriMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseResidenceRecords.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarChargeRegDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarChargeRegDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciChargeRegDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciUseResidenceStartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciHijriMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(308, 9)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(20, 21)
        Me.LabelControl1.TabIndex = 11
        Me.LabelControl1.Text = "تومان"
        '
        'txtConstChargeValue
        '
        Me.txtConstChargeValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtConstChargeValue.EditValue = ""
        Me.txtConstChargeValue.Location = New System.Drawing.Point(156, 6)
        Me.txtConstChargeValue.Name = "txtConstChargeValue"
        Me.txtConstChargeValue.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.txtConstChargeValue.Properties.Appearance.Options.UseFont = True
        Me.txtConstChargeValue.Properties.Mask.EditMask = "n0"
        Me.txtConstChargeValue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtConstChargeValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtConstChargeValue.Size = New System.Drawing.Size(148, 28)
        Me.txtConstChargeValue.TabIndex = 0
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Enabled = False
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(493, 517)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(123, 36)
        Me.btnSaveChanges.TabIndex = 22
        Me.btnSaveChanges.Text = "ثبت تغییرات"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(8, 517)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(109, 36)
        Me.btnClose.TabIndex = 23
        Me.btnClose.Text = "انصراف"
        '
        'chkUseConstCharge
        '
        Me.chkUseConstCharge.Location = New System.Drawing.Point(519, 17)
        Me.chkUseConstCharge.Name = "chkUseConstCharge"
        Me.chkUseConstCharge.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkUseConstCharge.Properties.Appearance.Options.UseFont = True
        Me.chkUseConstCharge.Properties.Caption = "استفاده از هزینه ثابت"
        Me.chkUseConstCharge.Size = New System.Drawing.Size(83, 25)
        Me.chkUseConstCharge.TabIndex = 1
        '
        'rdgrpCostType
        '
        Me.rdgrpCostType.Location = New System.Drawing.Point(3, 4)
        Me.rdgrpCostType.Name = "rdgrpCostType"
        Me.rdgrpCostType.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.rdgrpCostType.Properties.Appearance.Options.UseFont = True
        Me.rdgrpCostType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "بر اساس کل هزینه ماه گذشته"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "بر اساس کل هزینه ماه جاری")})
        Me.rdgrpCostType.Properties.ReadOnly = True
        Me.rdgrpCostType.Size = New System.Drawing.Size(328, 31)
        Me.rdgrpCostType.TabIndex = 0
        Me.rdgrpCostType.ToolTip = resources.GetString("rdgrpCostType.ToolTip")
        Me.rdgrpCostType.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'chkUseCosts
        '
        Me.chkUseCosts.Location = New System.Drawing.Point(434, 318)
        Me.chkUseCosts.Name = "chkUseCosts"
        Me.chkUseCosts.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkUseCosts.Properties.Appearance.Options.UseFont = True
        Me.chkUseCosts.Properties.Caption = "استفاده از سهمی از کل هزینه ها"
        Me.chkUseCosts.Size = New System.Drawing.Size(168, 25)
        Me.chkUseCosts.TabIndex = 9
        '
        'pnlConstCharge
        '
        Me.pnlConstCharge.Controls.Add(Me.LabelControl2)
        Me.pnlConstCharge.Controls.Add(Me.txtConstChargeValue)
        Me.pnlConstCharge.Controls.Add(Me.LabelControl1)
        Me.pnlConstCharge.Enabled = False
        Me.pnlConstCharge.Location = New System.Drawing.Point(18, 7)
        Me.pnlConstCharge.Name = "pnlConstCharge"
        Me.pnlConstCharge.Size = New System.Drawing.Size(336, 40)
        Me.pnlConstCharge.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(130, 8)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(22, 21)
        Me.LabelControl2.TabIndex = 27
        Me.LabelControl2.Text = "مبلغ:"
        '
        'txtRoundValue
        '
        Me.txtRoundValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRoundValue.EditValue = ""
        Me.txtRoundValue.Location = New System.Drawing.Point(168, 6)
        Me.txtRoundValue.Name = "txtRoundValue"
        Me.txtRoundValue.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.txtRoundValue.Properties.Appearance.Options.UseFont = True
        Me.txtRoundValue.Properties.Mask.EditMask = "n0"
        Me.txtRoundValue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtRoundValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtRoundValue.Size = New System.Drawing.Size(106, 28)
        Me.txtRoundValue.TabIndex = 0
        '
        'chkUseRounding
        '
        Me.chkUseRounding.Location = New System.Drawing.Point(374, 101)
        Me.chkUseRounding.Name = "chkUseRounding"
        Me.chkUseRounding.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkUseRounding.Properties.Appearance.Options.UseFont = True
        Me.chkUseRounding.Properties.Caption = "استفاده از گرد کردن"
        Me.chkUseRounding.Size = New System.Drawing.Size(228, 25)
        Me.chkUseRounding.TabIndex = 13
        '
        'pnlPersonsCount
        '
        Me.pnlPersonsCount.Controls.Add(Me.spnMorePerson)
        Me.pnlPersonsCount.Controls.Add(Me.chkMorePerson)
        Me.pnlPersonsCount.Controls.Add(Me.LabelControl9)
        Me.pnlPersonsCount.Controls.Add(Me.txtPersonsCountValue)
        Me.pnlPersonsCount.Controls.Add(Me.LabelControl10)
        Me.pnlPersonsCount.Enabled = False
        Me.pnlPersonsCount.Location = New System.Drawing.Point(18, 230)
        Me.pnlPersonsCount.Name = "pnlPersonsCount"
        Me.pnlPersonsCount.Size = New System.Drawing.Size(336, 74)
        Me.pnlPersonsCount.TabIndex = 8
        '
        'spnMorePerson
        '
        Me.spnMorePerson.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnMorePerson.Enabled = False
        Me.spnMorePerson.Location = New System.Drawing.Point(141, 37)
        Me.spnMorePerson.Name = "spnMorePerson"
        Me.spnMorePerson.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.spnMorePerson.Properties.Appearance.Options.UseFont = True
        Me.spnMorePerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnMorePerson.Properties.IsFloatValue = False
        Me.spnMorePerson.Properties.Mask.EditMask = "N0"
        Me.spnMorePerson.Size = New System.Drawing.Size(37, 28)
        Me.spnMorePerson.TabIndex = 29
        '
        'chkMorePerson
        '
        Me.chkMorePerson.Location = New System.Drawing.Point(15, 38)
        Me.chkMorePerson.Name = "chkMorePerson"
        Me.chkMorePerson.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkMorePerson.Properties.Appearance.Options.UseFont = True
        Me.chkMorePerson.Properties.Caption = "حداقل روی"
        Me.chkMorePerson.Size = New System.Drawing.Size(293, 25)
        Me.chkMorePerson.TabIndex = 28
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(85, 8)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(95, 21)
        Me.LabelControl9.TabIndex = 27
        Me.LabelControl9.Text = "نفر انجام میشود"
        '
        'txtPersonsCountValue
        '
        Me.txtPersonsCountValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPersonsCountValue.EditValue = ""
        Me.txtPersonsCountValue.Location = New System.Drawing.Point(184, 5)
        Me.txtPersonsCountValue.Name = "txtPersonsCountValue"
        Me.txtPersonsCountValue.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.txtPersonsCountValue.Properties.Appearance.Options.UseFont = True
        Me.txtPersonsCountValue.Properties.Mask.EditMask = "n0"
        Me.txtPersonsCountValue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPersonsCountValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPersonsCountValue.Size = New System.Drawing.Size(120, 28)
        Me.txtPersonsCountValue.TabIndex = 0
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(308, 8)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(20, 21)
        Me.LabelControl10.TabIndex = 11
        Me.LabelControl10.Text = "تومان"
        '
        'chkUsePersonsCount
        '
        Me.chkUsePersonsCount.Location = New System.Drawing.Point(510, 254)
        Me.chkUsePersonsCount.Name = "chkUsePersonsCount"
        Me.chkUsePersonsCount.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkUsePersonsCount.Properties.Appearance.Options.UseFont = True
        Me.chkUsePersonsCount.Properties.Caption = "نفر ساکن"
        Me.chkUsePersonsCount.Size = New System.Drawing.Size(92, 25)
        Me.chkUsePersonsCount.TabIndex = 7
        '
        'pnlMetrazh
        '
        Me.pnlMetrazh.Controls.Add(Me.spnMoreMetrazh)
        Me.pnlMetrazh.Controls.Add(Me.chkMoreMetrazh)
        Me.pnlMetrazh.Controls.Add(Me.LabelControl11)
        Me.pnlMetrazh.Controls.Add(Me.txtMetrazhValue)
        Me.pnlMetrazh.Controls.Add(Me.LabelControl12)
        Me.pnlMetrazh.Enabled = False
        Me.pnlMetrazh.Location = New System.Drawing.Point(18, 51)
        Me.pnlMetrazh.Name = "pnlMetrazh"
        Me.pnlMetrazh.Size = New System.Drawing.Size(336, 74)
        Me.pnlMetrazh.TabIndex = 4
        '
        'spnMoreMetrazh
        '
        Me.spnMoreMetrazh.EditValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spnMoreMetrazh.Enabled = False
        Me.spnMoreMetrazh.Location = New System.Drawing.Point(110, 39)
        Me.spnMoreMetrazh.Name = "spnMoreMetrazh"
        Me.spnMoreMetrazh.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.spnMoreMetrazh.Properties.Appearance.Options.UseFont = True
        Me.spnMoreMetrazh.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnMoreMetrazh.Size = New System.Drawing.Size(65, 28)
        Me.spnMoreMetrazh.TabIndex = 2
        '
        'chkMoreMetrazh
        '
        Me.chkMoreMetrazh.Location = New System.Drawing.Point(15, 40)
        Me.chkMoreMetrazh.Name = "chkMoreMetrazh"
        Me.chkMoreMetrazh.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkMoreMetrazh.Properties.Appearance.Options.UseFont = True
        Me.chkMoreMetrazh.Properties.Caption = "حداقل روی"
        Me.chkMoreMetrazh.Size = New System.Drawing.Size(293, 25)
        Me.chkMoreMetrazh.TabIndex = 1
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(98, 9)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(96, 21)
        Me.LabelControl11.TabIndex = 27
        Me.LabelControl11.Text = "مترمربع انجام میشود"
        '
        'txtMetrazhValue
        '
        Me.txtMetrazhValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMetrazhValue.EditValue = ""
        Me.txtMetrazhValue.Location = New System.Drawing.Point(198, 6)
        Me.txtMetrazhValue.Name = "txtMetrazhValue"
        Me.txtMetrazhValue.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.txtMetrazhValue.Properties.Appearance.Options.UseFont = True
        Me.txtMetrazhValue.Properties.Mask.EditMask = "n0"
        Me.txtMetrazhValue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMetrazhValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtMetrazhValue.Size = New System.Drawing.Size(106, 28)
        Me.txtMetrazhValue.TabIndex = 0
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(308, 9)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(20, 21)
        Me.LabelControl12.TabIndex = 11
        Me.LabelControl12.Text = "تومان"
        '
        'chkUseMetrazh
        '
        Me.chkUseMetrazh.Location = New System.Drawing.Point(540, 60)
        Me.chkUseMetrazh.Name = "chkUseMetrazh"
        Me.chkUseMetrazh.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkUseMetrazh.Properties.Appearance.Options.UseFont = True
        Me.chkUseMetrazh.Properties.Caption = "مترمربع"
        Me.chkUseMetrazh.Size = New System.Drawing.Size(62, 25)
        Me.chkUseMetrazh.TabIndex = 3
        '
        'pnlStage
        '
        Me.pnlStage.Controls.Add(Me.chkZaribxMetrazh)
        Me.pnlStage.Controls.Add(Me.chkZaribxPerson)
        Me.pnlStage.Controls.Add(Me.LabelControl13)
        Me.pnlStage.Controls.Add(Me.rdgrpStageType)
        Me.pnlStage.Controls.Add(Me.txtStageValue)
        Me.pnlStage.Controls.Add(Me.LabelControl14)
        Me.pnlStage.Enabled = False
        Me.pnlStage.Location = New System.Drawing.Point(18, 131)
        Me.pnlStage.Name = "pnlStage"
        Me.pnlStage.Size = New System.Drawing.Size(336, 93)
        Me.pnlStage.TabIndex = 6
        '
        'chkZaribxMetrazh
        '
        Me.chkZaribxMetrazh.Location = New System.Drawing.Point(55, 62)
        Me.chkZaribxMetrazh.Name = "chkZaribxMetrazh"
        Me.chkZaribxMetrazh.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkZaribxMetrazh.Properties.Appearance.Options.UseFont = True
        Me.chkZaribxMetrazh.Properties.Caption = "ضریبی از متراژ واحد"
        Me.chkZaribxMetrazh.Size = New System.Drawing.Size(111, 25)
        Me.chkZaribxMetrazh.TabIndex = 28
        '
        'chkZaribxPerson
        '
        Me.chkZaribxPerson.Location = New System.Drawing.Point(190, 62)
        Me.chkZaribxPerson.Name = "chkZaribxPerson"
        Me.chkZaribxPerson.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkZaribxPerson.Properties.Appearance.Options.UseFont = True
        Me.chkZaribxPerson.Properties.Caption = "ضریبی از تعداد نفرانی که سکونت دارند"
        Me.chkZaribxPerson.Size = New System.Drawing.Size(138, 25)
        Me.chkZaribxPerson.TabIndex = 1
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(172, 22)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(22, 21)
        Me.LabelControl13.TabIndex = 27
        Me.LabelControl13.Text = "مبلغ:"
        '
        'rdgrpStageType
        '
        Me.rdgrpStageType.Location = New System.Drawing.Point(7, 5)
        Me.rdgrpStageType.Name = "rdgrpStageType"
        Me.rdgrpStageType.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.rdgrpStageType.Properties.Appearance.Options.UseFont = True
        Me.rdgrpStageType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "بر اساس طبقات"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "افزایش تصاعدی بر اساس طبقات")})
        Me.rdgrpStageType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdgrpStageType.Size = New System.Drawing.Size(159, 53)
        Me.rdgrpStageType.TabIndex = 2
        '
        'txtStageValue
        '
        Me.txtStageValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStageValue.EditValue = ""
        Me.txtStageValue.Location = New System.Drawing.Point(198, 19)
        Me.txtStageValue.Name = "txtStageValue"
        Me.txtStageValue.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.txtStageValue.Properties.Appearance.Options.UseFont = True
        Me.txtStageValue.Properties.Mask.EditMask = "n0"
        Me.txtStageValue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtStageValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtStageValue.Size = New System.Drawing.Size(106, 28)
        Me.txtStageValue.TabIndex = 0
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(308, 20)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(20, 21)
        Me.LabelControl14.TabIndex = 11
        Me.LabelControl14.Text = "تومان"
        '
        'chkUseStage
        '
        Me.chkUseStage.Location = New System.Drawing.Point(540, 170)
        Me.chkUseStage.Name = "chkUseStage"
        Me.chkUseStage.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkUseStage.Properties.Appearance.Options.UseFont = True
        Me.chkUseStage.Properties.Caption = "طبقات"
        Me.chkUseStage.Size = New System.Drawing.Size(62, 25)
        Me.chkUseStage.TabIndex = 5
        '
        'pnlCosts
        '
        Me.pnlCosts.Controls.Add(Me.rdgrpCostType)
        Me.pnlCosts.Enabled = False
        Me.pnlCosts.Location = New System.Drawing.Point(18, 309)
        Me.pnlCosts.Name = "pnlCosts"
        Me.pnlCosts.Size = New System.Drawing.Size(336, 40)
        Me.pnlCosts.TabIndex = 10
        '
        'pnlRounding
        '
        Me.pnlRounding.Controls.Add(Me.LabelControl15)
        Me.pnlRounding.Controls.Add(Me.LabelControl16)
        Me.pnlRounding.Controls.Add(Me.txtRoundValue)
        Me.pnlRounding.Enabled = False
        Me.pnlRounding.Location = New System.Drawing.Point(16, 93)
        Me.pnlRounding.Name = "pnlRounding"
        Me.pnlRounding.Size = New System.Drawing.Size(336, 40)
        Me.pnlRounding.TabIndex = 14
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(142, 9)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(22, 21)
        Me.LabelControl15.TabIndex = 27
        Me.LabelControl15.Text = "مبلغ:"
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(278, 8)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(30, 21)
        Me.LabelControl16.TabIndex = 11
        Me.LabelControl16.Text = "ریال"
        '
        'chkEmptyUnit
        '
        Me.chkEmptyUnit.Location = New System.Drawing.Point(422, 381)
        Me.chkEmptyUnit.Name = "chkEmptyUnit"
        Me.chkEmptyUnit.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkEmptyUnit.Properties.Appearance.Options.UseFont = True
        Me.chkEmptyUnit.Properties.Caption = "محاسبه هزینه واحد های خالی"
        Me.chkEmptyUnit.Size = New System.Drawing.Size(181, 25)
        Me.chkEmptyUnit.TabIndex = 11
        '
        'pnlEmptyUnit
        '
        Me.pnlEmptyUnit.Controls.Add(Me.LabelControl4)
        Me.pnlEmptyUnit.Controls.Add(Me.txtMetrazhValue4EmptyUnits)
        Me.pnlEmptyUnit.Controls.Add(Me.LabelControl20)
        Me.pnlEmptyUnit.Controls.Add(Me.LabelControl17)
        Me.pnlEmptyUnit.Controls.Add(Me.LabelControl18)
        Me.pnlEmptyUnit.Controls.Add(Me.txtEmptyUnit)
        Me.pnlEmptyUnit.Enabled = False
        Me.pnlEmptyUnit.Location = New System.Drawing.Point(18, 353)
        Me.pnlEmptyUnit.Name = "pnlEmptyUnit"
        Me.pnlEmptyUnit.Size = New System.Drawing.Size(336, 72)
        Me.pnlEmptyUnit.TabIndex = 12
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(68, 42)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(96, 21)
        Me.LabelControl4.TabIndex = 30
        Me.LabelControl4.Text = "مترمربع انجام میشود"
        '
        'txtMetrazhValue4EmptyUnits
        '
        Me.txtMetrazhValue4EmptyUnits.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMetrazhValue4EmptyUnits.EditValue = ""
        Me.txtMetrazhValue4EmptyUnits.Location = New System.Drawing.Point(168, 39)
        Me.txtMetrazhValue4EmptyUnits.Name = "txtMetrazhValue4EmptyUnits"
        Me.txtMetrazhValue4EmptyUnits.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.txtMetrazhValue4EmptyUnits.Properties.Appearance.Options.UseFont = True
        Me.txtMetrazhValue4EmptyUnits.Properties.Mask.EditMask = "n0"
        Me.txtMetrazhValue4EmptyUnits.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMetrazhValue4EmptyUnits.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtMetrazhValue4EmptyUnits.Size = New System.Drawing.Size(106, 28)
        Me.txtMetrazhValue4EmptyUnits.TabIndex = 1
        '
        'LabelControl20
        '
        Me.LabelControl20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(278, 41)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(20, 21)
        Me.LabelControl20.TabIndex = 29
        Me.LabelControl20.Text = "تومان"
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(142, 6)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(22, 21)
        Me.LabelControl17.TabIndex = 27
        Me.LabelControl17.Text = "مبلغ:"
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(278, 6)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(45, 21)
        Me.LabelControl18.TabIndex = 11
        Me.LabelControl18.Text = "تومان ثابت"
        '
        'txtEmptyUnit
        '
        Me.txtEmptyUnit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmptyUnit.EditValue = ""
        Me.txtEmptyUnit.Location = New System.Drawing.Point(168, 4)
        Me.txtEmptyUnit.Name = "txtEmptyUnit"
        Me.txtEmptyUnit.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.txtEmptyUnit.Properties.Appearance.Options.UseFont = True
        Me.txtEmptyUnit.Properties.Mask.EditMask = "n0"
        Me.txtEmptyUnit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtEmptyUnit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtEmptyUnit.Size = New System.Drawing.Size(106, 28)
        Me.txtEmptyUnit.TabIndex = 0
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(588, 12)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(22, 21)
        Me.LabelControl21.TabIndex = 25
        Me.LabelControl21.Text = "نام:"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.AppearancePage.PageClient.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.XtraTabControl1.AppearancePage.PageClient.Options.UseFont = True
        Me.XtraTabControl1.Enabled = False
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(8, 40)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(613, 471)
        Me.XtraTabControl1.TabIndex = 32
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage5, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.chkUseCosts)
        Me.XtraTabPage1.Controls.Add(Me.pnlStage)
        Me.XtraTabPage1.Controls.Add(Me.chkUseStage)
        Me.XtraTabPage1.Controls.Add(Me.chkEmptyUnit)
        Me.XtraTabPage1.Controls.Add(Me.pnlEmptyUnit)
        Me.XtraTabPage1.Controls.Add(Me.chkUsePersonsCount)
        Me.XtraTabPage1.Controls.Add(Me.pnlPersonsCount)
        Me.XtraTabPage1.Controls.Add(Me.pnlCosts)
        Me.XtraTabPage1.Controls.Add(Me.chkUseMetrazh)
        Me.XtraTabPage1.Controls.Add(Me.chkUseConstCharge)
        Me.XtraTabPage1.Controls.Add(Me.pnlMetrazh)
        Me.XtraTabPage1.Controls.Add(Me.pnlConstCharge)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(607, 435)
        Me.XtraTabPage1.Text = "تعرفه نسبت به هزینه های واحد"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.chkAddUnitCode)
        Me.XtraTabPage5.Controls.Add(Me.chkUseUnitDefaultChargeAmount)
        Me.XtraTabPage5.Controls.Add(Me.chkUseRounding)
        Me.XtraTabPage5.Controls.Add(Me.pnlRounding)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(607, 435)
        Me.XtraTabPage5.Text = "تنظیمات تعرفه"
        '
        'chkAddUnitCode
        '
        Me.chkAddUnitCode.Location = New System.Drawing.Point(374, 60)
        Me.chkAddUnitCode.Name = "chkAddUnitCode"
        Me.chkAddUnitCode.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkAddUnitCode.Properties.Appearance.Options.UseFont = True
        Me.chkAddUnitCode.Properties.Caption = "اضافه کردن شماره واحد شارژ به انتهای مبلغ شارژ شده"
        Me.chkAddUnitCode.Size = New System.Drawing.Size(228, 25)
        Me.chkAddUnitCode.TabIndex = 16
        '
        'chkUseUnitDefaultChargeAmount
        '
        Me.chkUseUnitDefaultChargeAmount.Location = New System.Drawing.Point(355, 17)
        Me.chkUseUnitDefaultChargeAmount.Name = "chkUseUnitDefaultChargeAmount"
        Me.chkUseUnitDefaultChargeAmount.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkUseUnitDefaultChargeAmount.Properties.Appearance.Options.UseFont = True
        Me.chkUseUnitDefaultChargeAmount.Properties.Caption = "محاسبه تعرفه واحد بر اساس میزان شارژ تعین شده برای واحد در واحدها"
        Me.chkUseUnitDefaultChargeAmount.Size = New System.Drawing.Size(247, 25)
        Me.chkUseUnitDefaultChargeAmount.TabIndex = 15
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.grdUnitAssets)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(607, 435)
        Me.XtraTabPage3.Text = "آیتم های حسابداری هر واحد"
        '
        'grdUnitAssets
        '
        Me.grdUnitAssets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.Append.Hint = "افزودن آیتم جدید"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو ویرایش"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.EndEdit.Hint = "ذخیره اطلاعات"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.First.Hint = "رکورد اول"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.Last.Hint = "رکورد آخر"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.Next.Hint = "رکورد بعدی"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.Prev.Hint = "رکورد قبلی"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.Remove.Hint = "حذف آیتم"
        Me.grdUnitAssets.EmbeddedNavigator.TextStringFormat = "رکورد {0}  از {1}"
        Me.grdUnitAssets.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdUnitAssets.Location = New System.Drawing.Point(0, 0)
        Me.grdUnitAssets.MainView = Me.GridViewUnitAssets
        Me.grdUnitAssets.Name = "grdUnitAssets"
        Me.grdUnitAssets.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxUnitAssetType, Me.RepositoryItemTextEdit1})
        Me.grdUnitAssets.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdUnitAssets.Size = New System.Drawing.Size(607, 435)
        Me.grdUnitAssets.TabIndex = 20
        Me.grdUnitAssets.UseEmbeddedNavigator = True
        Me.grdUnitAssets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewUnitAssets})
        '
        'GridViewUnitAssets
        '
        Me.GridViewUnitAssets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitAssetTypeID, Me.colID, Me.colAmount, Me.colMoreThanToApply})
        Me.GridViewUnitAssets.GridControl = Me.grdUnitAssets
        Me.GridViewUnitAssets.Name = "GridViewUnitAssets"
        Me.GridViewUnitAssets.OptionsFind.AlwaysVisible = True
        Me.GridViewUnitAssets.OptionsFind.FindNullPrompt = "جستجو در لیست..."
        Me.GridViewUnitAssets.OptionsFind.ShowCloseButton = False
        Me.GridViewUnitAssets.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewUnitAssets.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewUnitAssets.OptionsView.ShowGroupPanel = False
        '
        'colUnitAssetTypeID
        '
        Me.colUnitAssetTypeID.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitAssetTypeID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitAssetTypeID.Caption = "نوع"
        Me.colUnitAssetTypeID.ColumnEdit = Me.RepositoryItemImageComboBoxUnitAssetType
        Me.colUnitAssetTypeID.FieldName = "UnitAssetTypeId"
        Me.colUnitAssetTypeID.Name = "colUnitAssetTypeID"
        Me.colUnitAssetTypeID.Visible = True
        Me.colUnitAssetTypeID.VisibleIndex = 0
        '
        'RepositoryItemImageComboBoxUnitAssetType
        '
        Me.RepositoryItemImageComboBoxUnitAssetType.AutoHeight = False
        Me.RepositoryItemImageComboBoxUnitAssetType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxUnitAssetType.Name = "RepositoryItemImageComboBoxUnitAssetType"
        '
        'colID
        '
        Me.colID.FieldName = "Id"
        Me.colID.Name = "colID"
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "تومان"
        Me.colAmount.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 1
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "n0"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colMoreThanToApply
        '
        Me.colMoreThanToApply.AppearanceCell.Options.UseTextOptions = True
        Me.colMoreThanToApply.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colMoreThanToApply.AppearanceHeader.Options.UseTextOptions = True
        Me.colMoreThanToApply.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMoreThanToApply.Caption = "بیشتر از اینکه اعمال شود"
        Me.colMoreThanToApply.FieldName = "MoreThanToApply"
        Me.colMoreThanToApply.Name = "colMoreThanToApply"
        Me.colMoreThanToApply.Visible = True
        Me.colMoreThanToApply.VisibleIndex = 2
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.LayoutControl2)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(607, 435)
        Me.XtraTabPage4.Text = "تنظیمات ارسال / سال مالی"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.tsSeasonalCharge)
        Me.LayoutControl2.Controls.Add(Me.tsUseHijriMonth)
        Me.LayoutControl2.Controls.Add(Me.btnResidenceStartDateTip)
        Me.LayoutControl2.Controls.Add(Me.chkUseResidenceRecords)
        Me.LayoutControl2.Controls.Add(Me.TrackBarChargeRegDay)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(607, 435)
        Me.LayoutControl2.TabIndex = 14
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'tsSeasonalCharge
        '
        Me.tsSeasonalCharge.Location = New System.Drawing.Point(12, 12)
        Me.tsSeasonalCharge.Name = "tsSeasonalCharge"
        Me.tsSeasonalCharge.Properties.OffText = "خیر"
        Me.tsSeasonalCharge.Properties.OnText = "بله"
        Me.tsSeasonalCharge.Size = New System.Drawing.Size(320, 24)
        Me.tsSeasonalCharge.StyleController = Me.LayoutControl2
        Me.tsSeasonalCharge.TabIndex = 95
        '
        'tsUseHijriMonth
        '
        Me.tsUseHijriMonth.Location = New System.Drawing.Point(12, 145)
        Me.tsUseHijriMonth.Name = "tsUseHijriMonth"
        Me.tsUseHijriMonth.Properties.OffText = "خیر"
        Me.tsUseHijriMonth.Properties.OnText = "بله"
        Me.tsUseHijriMonth.Size = New System.Drawing.Size(320, 24)
        Me.tsUseHijriMonth.StyleController = Me.LayoutControl2
        Me.tsUseHijriMonth.TabIndex = 16
        '
        'btnResidenceStartDateTip
        '
        Me.btnResidenceStartDateTip.Image = CType(resources.GetObject("btnResidenceStartDateTip.Image"), System.Drawing.Image)
        Me.btnResidenceStartDateTip.Location = New System.Drawing.Point(380, 116)
        Me.btnResidenceStartDateTip.Name = "btnResidenceStartDateTip"
        Me.btnResidenceStartDateTip.Size = New System.Drawing.Size(24, 22)
        Me.btnResidenceStartDateTip.StyleController = Me.LayoutControl2
        Me.btnResidenceStartDateTip.TabIndex = 15
        '
        'chkUseResidenceRecords
        '
        Me.chkUseResidenceRecords.Location = New System.Drawing.Point(408, 116)
        Me.chkUseResidenceRecords.Name = "chkUseResidenceRecords"
        Me.chkUseResidenceRecords.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkUseResidenceRecords.Properties.Appearance.Options.UseFont = True
        Me.chkUseResidenceRecords.Properties.Caption = "بررسی تاریخ شروع سکونت "
        Me.chkUseResidenceRecords.Size = New System.Drawing.Size(187, 25)
        Me.chkUseResidenceRecords.StyleController = Me.LayoutControl2
        Me.chkUseResidenceRecords.TabIndex = 14
        '
        'TrackBarChargeRegDay
        '
        Me.TrackBarChargeRegDay.EditValue = Nothing
        Me.TrackBarChargeRegDay.Location = New System.Drawing.Point(12, 40)
        Me.TrackBarChargeRegDay.Name = "TrackBarChargeRegDay"
        trackBarLabel1.Label = "روزهای تعیین شده"
        trackBarLabel2.Label = "5"
        trackBarLabel2.Value = 5
        trackBarLabel3.Label = "10"
        trackBarLabel3.Value = 10
        trackBarLabel4.Label = "15"
        trackBarLabel4.Value = 15
        trackBarLabel5.Label = "20"
        trackBarLabel5.Value = 20
        trackBarLabel6.Label = "25"
        trackBarLabel6.Value = 25
        trackBarLabel7.Label = "عادی"
        trackBarLabel7.Value = 30
        Me.TrackBarChargeRegDay.Properties.Labels.AddRange(New DevExpress.XtraEditors.Repository.TrackBarLabel() {trackBarLabel1, trackBarLabel2, trackBarLabel3, trackBarLabel4, trackBarLabel5, trackBarLabel6, trackBarLabel7})
        Me.TrackBarChargeRegDay.Properties.LargeChange = 10
        Me.TrackBarChargeRegDay.Properties.Maximum = 30
        Me.TrackBarChargeRegDay.Properties.ShowLabels = True
        Me.TrackBarChargeRegDay.Properties.SmallChange = 5
        Me.TrackBarChargeRegDay.Properties.TickFrequency = 5
        Me.TrackBarChargeRegDay.Properties.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarChargeRegDay.Size = New System.Drawing.Size(475, 72)
        Me.TrackBarChargeRegDay.StyleController = Me.LayoutControl2
        Me.TrackBarChargeRegDay.TabIndex = 13
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciChargeRegDay, Me.EmptySpaceItem3, Me.lciUseResidenceStartDate, Me.LayoutControlItem17, Me.lciHijriMonth, Me.EmptySpaceItem4, Me.LayoutControlItem1})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(607, 435)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'lciChargeRegDay
        '
        Me.lciChargeRegDay.Control = Me.TrackBarChargeRegDay
        Me.lciChargeRegDay.Location = New System.Drawing.Point(0, 28)
        Me.lciChargeRegDay.Name = "lciChargeRegDay"
        Me.lciChargeRegDay.Size = New System.Drawing.Size(587, 76)
        Me.lciChargeRegDay.Text = "روز های عادی برای ارسال شارژ:"
        Me.lciChargeRegDay.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciChargeRegDay.TextSize = New System.Drawing.Size(103, 13)
        Me.lciChargeRegDay.TextToControlDistance = 5
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 161)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(587, 254)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciUseResidenceStartDate
        '
        Me.lciUseResidenceStartDate.Control = Me.chkUseResidenceRecords
        Me.lciUseResidenceStartDate.Location = New System.Drawing.Point(396, 104)
        Me.lciUseResidenceStartDate.Name = "lciUseResidenceStartDate"
        Me.lciUseResidenceStartDate.Size = New System.Drawing.Size(191, 29)
        Me.lciUseResidenceStartDate.TextSize = New System.Drawing.Size(0, 0)
        Me.lciUseResidenceStartDate.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.btnResidenceStartDateTip
        Me.LayoutControlItem17.Location = New System.Drawing.Point(368, 104)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(28, 29)
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'lciHijriMonth
        '
        Me.lciHijriMonth.Control = Me.tsUseHijriMonth
        Me.lciHijriMonth.Location = New System.Drawing.Point(0, 133)
        Me.lciHijriMonth.Name = "lciHijriMonth"
        Me.lciHijriMonth.Size = New System.Drawing.Size(587, 28)
        Me.lciHijriMonth.Text = "آیا ماهانه بر اساس ماه گردشی سال شمسی معمولی محاسبه شود؟"
        Me.lciHijriMonth.TextSize = New System.Drawing.Size(260, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 104)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(368, 29)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.tsSeasonalCharge
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(587, 28)
        Me.LayoutControlItem1.Text = "برای محاسبه هزینه از چارت مخصوص مدت فصل زمستان استفاده میشود: "
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(260, 13)
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(280, 8)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(303, 28)
        Me.GroupSelector1.TabIndex = 33
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(168, 517)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 94
        '
        'lblMessage
        '
        Me.lblMessage.Appearance.Font = New System.Drawing.Font("B Yekan", 12.0!)
        Me.lblMessage.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessage.Appearance.Options.UseFont = True
        Me.lblMessage.Appearance.Options.UseForeColor = True
        Me.lblMessage.Appearance.Options.UseTextOptions = True
        Me.lblMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(291, 40)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "تعرفه برای برای بازه با موفقیت ثبت شد:"
        '
        'mngFormula
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(626, 557)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.GroupSelector1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mngFormula"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مدیریت فرمول های محاسبه تعرفه شارژ"
        CType(Me.txtConstChargeValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseConstCharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpCostType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseCosts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlConstCharge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlConstCharge.ResumeLayout(False)
        Me.pnlConstCharge.PerformLayout()
        CType(Me.txtRoundValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseRounding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlPersonsCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPersonsCount.ResumeLayout(False)
        Me.pnlPersonsCount.PerformLayout()
        CType(Me.spnMorePerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMorePerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPersonsCountValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUsePersonsCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlMetrazh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMetrazh.ResumeLayout(False)
        Me.pnlMetrazh.PerformLayout()
        CType(Me.spnMoreMetrazh.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMoreMetrazh.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMetrazhValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseMetrazh.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlStage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlStage.ResumeLayout(False)
        Me.pnlStage.PerformLayout()
        CType(Me.chkZaribxMetrazh.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZaribxPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpStageType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStageValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseStage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlCosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCosts.ResumeLayout(False)
        CType(Me.pnlRounding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRounding.ResumeLayout(False)
        Me.pnlRounding.PerformLayout()
        CType(Me.chkEmptyUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlEmptyUnit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEmptyUnit.ResumeLayout(False)
        Me.pnlEmptyUnit.PerformLayout()
        CType(Me.txtMetrazhValue4EmptyUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmptyUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.chkAddUnitCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseUnitDefaultChargeAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.grdUnitAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewUnitAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxUnitAssetType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tsSeasonalCharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsUseHijriMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseResidenceRecords.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarChargeRegDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarChargeRegDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciChargeRegDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciUseResidenceStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciHijriMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtConstChargeValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkUseConstCharge As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rdgrpCostType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkUseCosts As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pnlConstCharge As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRoundValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkUseRounding As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pnlPersonsCount As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPersonsCountValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkUsePersonsCount As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pnlMetrazh As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMetrazhValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkUseMetrazh As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pnlStage As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtStageValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkUseStage As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rdgrpStageType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents pnlCosts As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlRounding As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkEmptyUnit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pnlEmptyUnit As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmptyUnit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnMorePerson As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkMorePerson As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkZaribxPerson As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMetrazhValue4EmptyUnits As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TrackBarChargeRegDay As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciChargeRegDay As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents chkUseResidenceRecords As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciUseResidenceStartDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnResidenceStartDateTip As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsUseHijriMonth As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciHijriMonth As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents chkAddUnitCode As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUseUnitDefaultChargeAmount As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents chkZaribxMetrazh As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents grdUnitAssets As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewUnitAssets As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnitAssetTypeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMoreThanToApply As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxUnitAssetType As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GroupSelector1 As GroupSelector
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents tsSeasonalCharge As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents spnMoreMetrazh As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkMoreMetrazh As DevExpress.XtraEditors.CheckEdit
End Class
