<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngUnit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngUnit))
        Me.grdUnits = New DevExpress.XtraGrid.GridControl()
        Me.grdviewUnit = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoomCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colstage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMetraj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsEmpty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoCharge = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGasCounter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarghCounter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWaterCounter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhoneBillingID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGasBillingID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colElectricityBillingID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWaterBillingID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colPostalcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGeoLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDefaultChargeAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colUnitCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwnerPaymentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenantPaymentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.chkAutoSaveChanges = New DevExpress.XtraEditors.CheckEdit()
        Me.txtNewNumber = New DevExpress.XtraEditors.TextEdit()
        Me.BtnDeleteUnit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnChangeUnitNo = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbNewGroups = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnChangeGroup = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImport = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgChangeGroup = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAddNewUnit = New DevExpress.XtraEditors.SimpleButton()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanelOperations = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.ListBoxControlUnitInfo = New DevExpress.XtraEditors.ListBoxControl()
        Me.btnViewEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.grdUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.chkAutoSaveChanges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNewNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbNewGroups.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgChangeGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanelOperations.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListBoxControlUnitInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdUnits
        '
        Me.grdUnits.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdUnits.EmbeddedNavigator.Buttons.Append.Hint = resources.GetString("grdUnits.EmbeddedNavigator.Buttons.Append.Hint")
        Me.grdUnits.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdUnits.EmbeddedNavigator.Buttons.CancelEdit.Hint = resources.GetString("grdUnits.EmbeddedNavigator.Buttons.CancelEdit.Hint")
        Me.grdUnits.EmbeddedNavigator.Buttons.Edit.Hint = resources.GetString("grdUnits.EmbeddedNavigator.Buttons.Edit.Hint")
        Me.grdUnits.EmbeddedNavigator.Buttons.EndEdit.Hint = resources.GetString("grdUnits.EmbeddedNavigator.Buttons.EndEdit.Hint")
        Me.grdUnits.EmbeddedNavigator.Buttons.First.Hint = resources.GetString("grdUnits.EmbeddedNavigator.Buttons.First.Hint")
        Me.grdUnits.EmbeddedNavigator.Buttons.Last.Hint = resources.GetString("grdUnits.EmbeddedNavigator.Buttons.Last.Hint")
        Me.grdUnits.EmbeddedNavigator.Buttons.Next.Hint = resources.GetString("grdUnits.EmbeddedNavigator.Buttons.Next.Hint")
        Me.grdUnits.EmbeddedNavigator.Buttons.NextPage.Hint = resources.GetString("grdUnits.EmbeddedNavigator.Buttons.NextPage.Hint")
        Me.grdUnits.EmbeddedNavigator.Buttons.Prev.Hint = resources.GetString("grdUnits.EmbeddedNavigator.Buttons.Prev.Hint")
        Me.grdUnits.EmbeddedNavigator.Buttons.PrevPage.Hint = resources.GetString("grdUnits.EmbeddedNavigator.Buttons.PrevPage.Hint")
        Me.grdUnits.EmbeddedNavigator.Buttons.Remove.Hint = resources.GetString("grdUnits.EmbeddedNavigator.Buttons.Remove.Hint")
        Me.grdUnits.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdUnits.EmbeddedNavigator.TextStringFormat = resources.GetString("grdUnits.EmbeddedNavigator.TextStringFormat")
        Me.grdUnits.Enabled = False
        Me.grdUnits.Font = New System.Drawing.Font(resources.GetString("grdUnits.Font"), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdUnits.Location = New System.Drawing.Point(4, 40)
        Me.grdUnits.MainView = Me.grdviewUnit
        Me.grdUnits.Name = "grdUnits"
        Me.grdUnits.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1, Me.RepositoryItemMemoExEdit1, Me.RepositoryItemImageComboBox1, Me.RepositoryItemTextEdit1})
        Me.grdUnits.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdUnits.Size = New System.Drawing.Size(1022, 384)
        Me.grdUnits.TabIndex = 0
        Me.grdUnits.UseEmbeddedNavigator = True
        Me.grdUnits.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewUnit})
        '
        'grdviewUnit
        '
        Me.grdviewUnit.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewUnit.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewUnit.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font(resources.GetString("grdviewUnit.AppearancePrint.HeaderPanel.Font"), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewUnit.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewUnit.AppearancePrint.Row.Font = New System.Drawing.Font(resources.GetString("grdviewUnit.AppearancePrint.Row.Font"), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewUnit.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewUnit.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colGroupGroupName, Me.colUnitName, Me.colRoomCount, Me.colstage, Me.colMetraj, Me.colPhone, Me.colIsEmpty, Me.colNoCharge, Me.colGasCounter, Me.colBarghCounter, Me.colWaterCounter, Me.colPhoneBillingID, Me.colGasBillingID, Me.colElectricityBillingID, Me.colWaterBillingID, Me.colComment, Me.colPostalcode, Me.colGeoLocation, Me.colDefaultChargeAmount, Me.colUnitCode, Me.colOwnerPaymentCode, Me.colTenantPaymentCode, Me.colGroupId})
        Me.grdviewUnit.GridControl = Me.grdUnits
        Me.grdviewUnit.Name = "grdviewUnit"
        Me.grdviewUnit.OptionsFind.AlwaysVisible = True
        Me.grdviewUnit.OptionsFind.FindNullPrompt = resources.GetString("grdviewUnit.OptionsFind.FindNullPrompt")
        Me.grdviewUnit.OptionsFind.ShowCloseButton = False
        Me.grdviewUnit.OptionsSelection.MultiSelect = True
        Me.grdviewUnit.OptionsView.ColumnAutoWidth = False
        Me.grdviewUnit.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewUnit.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewUnit.OptionsView.ShowGroupPanel = False
        '
        'colId
        '
        Me.colId.AppearanceCell.Options.UseTextOptions = True
        Me.colId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colId.Caption = resources.GetString("colId.Caption")
        Me.colId.FieldName = resources.GetString("colId.FieldName")
        Me.colId.MaxWidth = 40
        Me.colId.MinWidth = 40
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.AllowEdit = False
        Me.colId.OptionsColumn.AllowFocus = False
        Me.colId.OptionsColumn.ReadOnly = True
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        Me.colId.Width = 40
        '
        'colGroupGroupName
        '
        Me.colGroupGroupName.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupGroupName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroupGroupName.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupGroupName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupGroupName.Caption = "گروه"
        Me.colGroupGroupName.FieldName = resources.GetString("colGroupGroupName.FieldName")
        Me.colGroupGroupName.Name = "colGroupGroupName"
        Me.colGroupGroupName.OptionsColumn.AllowEdit = False
        Me.colGroupGroupName.OptionsColumn.AllowFocus = False
        Me.colGroupGroupName.OptionsColumn.ReadOnly = True
        Me.colGroupGroupName.Visible = True
        Me.colGroupGroupName.VisibleIndex = 1
        Me.colGroupGroupName.Width = 82
        '
        'colUnitName
        '
        Me.colUnitName.AppearanceCell.Options.UseTextOptions = True
        Me.colUnitName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnitName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitName.Caption = resources.GetString("colUnitName.Caption")
        Me.colUnitName.FieldName = resources.GetString("colUnitName.FieldName")
        Me.colUnitName.Name = "colUnitName"
        Me.colUnitName.OptionsColumn.AllowEdit = False
        Me.colUnitName.OptionsColumn.AllowFocus = False
        Me.colUnitName.OptionsColumn.ReadOnly = True
        Me.colUnitName.Visible = True
        Me.colUnitName.VisibleIndex = 2
        Me.colUnitName.Width = 78
        '
        'colRoomCount
        '
        Me.colRoomCount.AppearanceCell.Options.UseTextOptions = True
        Me.colRoomCount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRoomCount.AppearanceHeader.Options.UseTextOptions = True
        Me.colRoomCount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRoomCount.Caption = resources.GetString("colRoomCount.Caption")
        Me.colRoomCount.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colRoomCount.FieldName = resources.GetString("colRoomCount.FieldName")
        Me.colRoomCount.Name = "colRoomCount"
        Me.colRoomCount.OptionsColumn.FixedWidth = True
        Me.colRoomCount.Visible = True
        Me.colRoomCount.VisibleIndex = 10
        Me.colRoomCount.Width = 56
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'colstage
        '
        Me.colstage.AppearanceCell.Options.UseTextOptions = True
        Me.colstage.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colstage.AppearanceHeader.Options.UseTextOptions = True
        Me.colstage.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colstage.Caption = resources.GetString("colstage.Caption")
        Me.colstage.DisplayFormat.FormatString = resources.GetString("colstage.DisplayFormat.FormatString")
        Me.colstage.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colstage.FieldName = resources.GetString("colstage.FieldName")
        Me.colstage.Name = "colstage"
        Me.colstage.Visible = True
        Me.colstage.VisibleIndex = 3
        Me.colstage.Width = 50
        '
        'colMetraj
        '
        Me.colMetraj.AppearanceCell.Options.UseTextOptions = True
        Me.colMetraj.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colMetraj.AppearanceHeader.Options.UseTextOptions = True
        Me.colMetraj.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMetraj.Caption = resources.GetString("colMetraj.Caption")
        Me.colMetraj.FieldName = resources.GetString("colMetraj.FieldName")
        Me.colMetraj.Name = "colMetraj"
        Me.colMetraj.OptionsColumn.AllowEdit = False
        Me.colMetraj.Visible = True
        Me.colMetraj.VisibleIndex = 4
        Me.colMetraj.Width = 36
        '
        'colPhone
        '
        Me.colPhone.Caption = resources.GetString("colPhone.Caption")
        Me.colPhone.FieldName = resources.GetString("colPhone.FieldName")
        Me.colPhone.Name = "colPhone"
        Me.colPhone.Visible = True
        Me.colPhone.VisibleIndex = 7
        '
        'colIsEmpty
        '
        Me.colIsEmpty.AppearanceHeader.Options.UseTextOptions = True
        Me.colIsEmpty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIsEmpty.Caption = resources.GetString("colIsEmpty.Caption")
        Me.colIsEmpty.FieldName = resources.GetString("colIsEmpty.FieldName")
        Me.colIsEmpty.Name = "colIsEmpty"
        Me.colIsEmpty.OptionsColumn.AllowEdit = False
        Me.colIsEmpty.OptionsColumn.AllowFocus = False
        Me.colIsEmpty.OptionsColumn.ReadOnly = True
        Me.colIsEmpty.Visible = True
        Me.colIsEmpty.VisibleIndex = 6
        Me.colIsEmpty.Width = 74
        '
        'colNoCharge
        '
        Me.colNoCharge.AppearanceHeader.Options.UseTextOptions = True
        Me.colNoCharge.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNoCharge.Caption = resources.GetString("colNoCharge.Caption")
        Me.colNoCharge.FieldName = resources.GetString("colNoCharge.FieldName")
        Me.colNoCharge.Name = "colNoCharge"
        Me.colNoCharge.Visible = True
        Me.colNoCharge.VisibleIndex = 5
        Me.colNoCharge.Width = 74
        '
        'colGasCounter
        '
        Me.colGasCounter.AppearanceCell.Options.UseTextOptions = True
        Me.colGasCounter.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGasCounter.AppearanceHeader.Options.UseTextOptions = True
        Me.colGasCounter.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGasCounter.Caption = resources.GetString("colGasCounter.Caption")
        Me.colGasCounter.FieldName = resources.GetString("colGasCounter.FieldName")
        Me.colGasCounter.Name = "colGasCounter"
        Me.colGasCounter.Visible = True
        Me.colGasCounter.VisibleIndex = 16
        Me.colGasCounter.Width = 54
        '
        'colBarghCounter
        '
        Me.colBarghCounter.AppearanceCell.Options.UseTextOptions = True
        Me.colBarghCounter.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colBarghCounter.AppearanceHeader.Options.UseTextOptions = True
        Me.colBarghCounter.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBarghCounter.Caption = resources.GetString("colBarghCounter.Caption")
        Me.colBarghCounter.FieldName = resources.GetString("colBarghCounter.FieldName")
        Me.colBarghCounter.Name = "colBarghCounter"
        Me.colBarghCounter.Visible = True
        Me.colBarghCounter.VisibleIndex = 15
        Me.colBarghCounter.Width = 57
        '
        'colWaterCounter
        '
        Me.colWaterCounter.AppearanceCell.Options.UseTextOptions = True
        Me.colWaterCounter.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colWaterCounter.AppearanceHeader.Options.UseTextOptions = True
        Me.colWaterCounter.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWaterCounter.Caption = resources.GetString("colWaterCounter.Caption")
        Me.colWaterCounter.FieldName = resources.GetString("colWaterCounter.FieldName")
        Me.colWaterCounter.Name = "colWaterCounter"
        Me.colWaterCounter.Visible = True
        Me.colWaterCounter.VisibleIndex = 14
        Me.colWaterCounter.Width = 55
        '
        'colPhoneBillingID
        '
        Me.colPhoneBillingID.Caption = resources.GetString("colPhoneBillingID.Caption")
        Me.colPhoneBillingID.FieldName = resources.GetString("colPhoneBillingID.FieldName")
        Me.colPhoneBillingID.Name = "colPhoneBillingID"
        Me.colPhoneBillingID.Visible = True
        Me.colPhoneBillingID.VisibleIndex = 20
        '
        'colGasBillingID
        '
        Me.colGasBillingID.Caption = resources.GetString("colGasBillingID.Caption")
        Me.colGasBillingID.FieldName = resources.GetString("colGasBillingID.FieldName")
        Me.colGasBillingID.Name = "colGasBillingID"
        Me.colGasBillingID.Visible = True
        Me.colGasBillingID.VisibleIndex = 19
        '
        'colElectricityBillingID
        '
        Me.colElectricityBillingID.Caption = resources.GetString("colElectricityBillingID.Caption")
        Me.colElectricityBillingID.FieldName = resources.GetString("colElectricityBillingID.FieldName")
        Me.colElectricityBillingID.Name = "colElectricityBillingID"
        Me.colElectricityBillingID.Visible = True
        Me.colElectricityBillingID.VisibleIndex = 18
        '
        'colWaterBillingID
        '
        Me.colWaterBillingID.Caption = resources.GetString("colWaterBillingID.Caption")
        Me.colWaterBillingID.FieldName = resources.GetString("colWaterBillingID.FieldName")
        Me.colWaterBillingID.Name = "colWaterBillingID"
        Me.colWaterBillingID.Visible = True
        Me.colWaterBillingID.VisibleIndex = 17
        '
        'colComment
        '
        Me.colComment.AppearanceCell.Options.UseTextOptions = True
        Me.colComment.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = resources.GetString("colComment.Caption")
        Me.colComment.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.colComment.FieldName = resources.GetString("colComment.FieldName")
        Me.colComment.Name = "colComment"
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 11
        Me.colComment.Width = 61
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AppearanceDropDown.Options.UseTextOptions = True
        Me.RepositoryItemMemoExEdit1.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        Me.RepositoryItemMemoExEdit1.ShowIcon = False
        '
        'colPostalcode
        '
        Me.colPostalcode.AppearanceCell.Options.UseTextOptions = True
        Me.colPostalcode.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPostalcode.AppearanceHeader.Options.UseTextOptions = True
        Me.colPostalcode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPostalcode.Caption = resources.GetString("colPostalcode.Caption")
        Me.colPostalcode.FieldName = resources.GetString("colPostalcode.FieldName")
        Me.colPostalcode.Name = "colPostalcode"
        Me.colPostalcode.Visible = True
        Me.colPostalcode.VisibleIndex = 13
        Me.colPostalcode.Width = 53
        '
        'colGeoLocation
        '
        Me.colGeoLocation.AppearanceCell.Options.UseTextOptions = True
        Me.colGeoLocation.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGeoLocation.AppearanceHeader.Options.UseTextOptions = True
        Me.colGeoLocation.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGeoLocation.Caption = resources.GetString("colGeoLocation.Caption")
        Me.colGeoLocation.FieldName = resources.GetString("colGeoLocation.FieldName")
        Me.colGeoLocation.Name = "colGeoLocation"
        Me.colGeoLocation.Visible = True
        Me.colGeoLocation.VisibleIndex = 12
        Me.colGeoLocation.Width = 50
        '
        'colDefaultChargeAmount
        '
        Me.colDefaultChargeAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colDefaultChargeAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDefaultChargeAmount.Caption = resources.GetString("colDefaultChargeAmount.Caption")
        Me.colDefaultChargeAmount.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colDefaultChargeAmount.FieldName = resources.GetString("colDefaultChargeAmount.FieldName")
        Me.colDefaultChargeAmount.Name = "colDefaultChargeAmount"
        Me.colDefaultChargeAmount.Visible = True
        Me.colDefaultChargeAmount.VisibleIndex = 8
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = resources.GetString("RepositoryItemTextEdit1.Mask.EditMask")
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colUnitCode
        '
        Me.colUnitCode.Caption = resources.GetString("colUnitCode.Caption")
        Me.colUnitCode.FieldName = resources.GetString("colUnitCode.FieldName")
        Me.colUnitCode.Name = "colUnitCode"
        Me.colUnitCode.Visible = True
        Me.colUnitCode.VisibleIndex = 9
        '
        'colOwnerPaymentCode
        '
        Me.colOwnerPaymentCode.Caption = resources.GetString("colOwnerPaymentCode.Caption")
        Me.colOwnerPaymentCode.FieldName = resources.GetString("colOwnerPaymentCode.FieldName")
        Me.colOwnerPaymentCode.Name = "colOwnerPaymentCode"
        Me.colOwnerPaymentCode.Visible = True
        Me.colOwnerPaymentCode.VisibleIndex = 21
        '
        'colTenantPaymentCode
        '
        Me.colTenantPaymentCode.Caption = resources.GetString("colTenantPaymentCode.Caption")
        Me.colTenantPaymentCode.FieldName = resources.GetString("colTenantPaymentCode.FieldName")
        Me.colTenantPaymentCode.Name = "colTenantPaymentCode"
        Me.colTenantPaymentCode.Visible = True
        Me.colTenantPaymentCode.VisibleIndex = 22
        '
        'colGroupId
        '
        Me.colGroupId.Caption = resources.GetString("colGroupId.Caption")
        Me.colGroupId.FieldName = resources.GetString("colGroupId.FieldName")
        Me.colGroupId.Name = "colGroupId"
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(784, 492)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(114, 36)
        Me.btnSaveChanges.TabIndex = 3
        Me.btnSaveChanges.Text = resources.GetString("btnSaveChanges.Text")
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(4, 492)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(111, 36)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = resources.GetString("btnClose.Text")
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(21, 154)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(262, 38)
        Me.btnPrint.StyleController = Me.LayoutControl1
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = resources.GetString("btnPrint.Text")
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.chkAutoSaveChanges)
        Me.LayoutControl1.Controls.Add(Me.txtNewNumber)
        Me.LayoutControl1.Controls.Add(Me.BtnDeleteUnit)
        Me.LayoutControl1.Controls.Add(Me.btnChangeUnitNo)
        Me.LayoutControl1.Controls.Add(Me.cmbNewGroups)
        Me.LayoutControl1.Controls.Add(Me.btnChangeGroup)
        Me.LayoutControl1.Controls.Add(Me.btnExport)
        Me.LayoutControl1.Controls.Add(Me.btnImport)
        Me.LayoutControl1.Controls.Add(Me.MemoEdit1)
        Me.LayoutControl1.Controls.Add(Me.btnPrint)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(287, 511)
        Me.LayoutControl1.TabIndex = 41
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'chkAutoSaveChanges
        '
        Me.chkAutoSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAutoSaveChanges.EditValue = True
        Me.chkAutoSaveChanges.Location = New System.Drawing.Point(21, 504)
        Me.chkAutoSaveChanges.Name = "chkAutoSaveChanges"
        Me.chkAutoSaveChanges.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAutoSaveChanges.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAutoSaveChanges.Properties.Caption = "ذخیره خودکار تغییرات"
        Me.chkAutoSaveChanges.Size = New System.Drawing.Size(262, 19)
        Me.chkAutoSaveChanges.StyleController = Me.LayoutControl1
        Me.chkAutoSaveChanges.TabIndex = 4
        '
        'txtNewNumber
        '
        Me.txtNewNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNewNumber.EditValue = ""
        Me.txtNewNumber.Location = New System.Drawing.Point(106, 51)
        Me.txtNewNumber.Name = "txtNewNumber"
        Me.txtNewNumber.Properties.Appearance.Font = New System.Drawing.Font(resources.GetString("txtNewNumber.Properties.Appearance.Font"), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtNewNumber.Properties.Appearance.Options.UseFont = True
        Me.txtNewNumber.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNewNumber.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNewNumber.Properties.MaxLength = 30
        Me.txtNewNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtNewNumber.Size = New System.Drawing.Size(116, 28)
        Me.txtNewNumber.StyleController = Me.LayoutControl1
        Me.txtNewNumber.TabIndex = 34
        '
        'BtnDeleteUnit
        '
        Me.BtnDeleteUnit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDeleteUnit.Image = CType(resources.GetObject("BtnDeleteUnit.Image"), System.Drawing.Image)
        Me.BtnDeleteUnit.Location = New System.Drawing.Point(21, 4)
        Me.BtnDeleteUnit.Name = "BtnDeleteUnit"
        Me.BtnDeleteUnit.Size = New System.Drawing.Size(262, 22)
        Me.BtnDeleteUnit.StyleController = Me.LayoutControl1
        Me.BtnDeleteUnit.TabIndex = 37
        Me.BtnDeleteUnit.Text = "حذف واحد"
        '
        'btnChangeUnitNo
        '
        Me.btnChangeUnitNo.Image = CType(resources.GetObject("btnChangeUnitNo.Image"), System.Drawing.Image)
        Me.btnChangeUnitNo.Location = New System.Drawing.Point(24, 51)
        Me.btnChangeUnitNo.Name = "btnChangeUnitNo"
        Me.btnChangeUnitNo.Size = New System.Drawing.Size(78, 30)
        Me.btnChangeUnitNo.StyleController = Me.LayoutControl1
        Me.btnChangeUnitNo.TabIndex = 33
        Me.btnChangeUnitNo.Text = "تغییر نام"
        '
        'cmbNewGroups
        '
        Me.cmbNewGroups.Location = New System.Drawing.Point(108, 109)
        Me.cmbNewGroups.Name = "cmbNewGroups"
        Me.cmbNewGroups.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNewGroups.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbNewGroups.Size = New System.Drawing.Size(114, 20)
        Me.cmbNewGroups.StyleController = Me.LayoutControl1
        Me.cmbNewGroups.TabIndex = 32
        '
        'btnChangeGroup
        '
        Me.btnChangeGroup.Image = CType(resources.GetObject("btnChangeGroup.Image"), System.Drawing.Image)
        Me.btnChangeGroup.Location = New System.Drawing.Point(24, 109)
        Me.btnChangeGroup.Name = "btnChangeGroup"
        Me.btnChangeGroup.Size = New System.Drawing.Size(80, 38)
        Me.btnChangeGroup.StyleController = Me.LayoutControl1
        Me.btnChangeGroup.TabIndex = 33
        Me.btnChangeGroup.Text = "تغییر گروه"
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Image = CType(resources.GetObject("btnExport.Image"), System.Drawing.Image)
        Me.btnExport.Location = New System.Drawing.Point(24, 217)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(256, 38)
        Me.btnExport.StyleController = Me.LayoutControl1
        Me.btnExport.TabIndex = 42
        Me.btnExport.Text = "ارسال اطلاعات به اکسل"
        '
        'btnImport
        '
        Me.btnImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImport.Image = CType(resources.GetObject("btnImport.Image"), System.Drawing.Image)
        Me.btnImport.Location = New System.Drawing.Point(24, 459)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(256, 38)
        Me.btnImport.StyleController = Me.LayoutControl1
        Me.btnImport.TabIndex = 42
        Me.btnImport.Text = "ارسال اطلاعات از اکسل"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.EditValue = resources.GetString("MemoEdit1.EditValue")
        Me.MemoEdit1.Location = New System.Drawing.Point(24, 259)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.Appearance.Font = New System.Drawing.Font(resources.GetString("MemoEdit1.Properties.Appearance.Font"), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MemoEdit1.Properties.Appearance.Options.UseFont = True
        Me.MemoEdit1.Properties.ReadOnly = True
        Me.MemoEdit1.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MemoEdit1.Size = New System.Drawing.Size(256, 196)
        Me.MemoEdit1.StyleController = Me.LayoutControl1
        Me.MemoEdit1.TabIndex = 40
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceGroup.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlItem4, Me.lcgChangeGroup, Me.LayoutControlGroup4, Me.LayoutControlItem9, Me.EmptySpaceItem1, Me.LayoutControlItem10})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(17, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(270, 537)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 192)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(266, 308)
        Me.LayoutControlGroup2.Text = "اقدامات اکسلی"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.MemoEdit1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 42)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(0, 200)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(30, 200)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(260, 200)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnImport
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 242)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(260, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnExport
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(260, 42)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnPrint
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 150)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(266, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'lcgChangeGroup
        '
        Me.lcgChangeGroup.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.LayoutControlItem5})
        Me.lcgChangeGroup.Location = New System.Drawing.Point(0, 84)
        Me.lcgChangeGroup.Name = "lcgChangeGroup"
        Me.lcgChangeGroup.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgChangeGroup.Size = New System.Drawing.Size(266, 66)
        Me.lcgChangeGroup.Text = "تغییر گروه"
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.cmbNewGroups
        Me.LayoutControlItem6.Location = New System.Drawing.Point(84, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(176, 42)
        Me.LayoutControlItem6.Text = "گروه مقصد"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(55, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnChangeGroup
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(84, 42)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem8, Me.LayoutControlItem7})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(266, 58)
        Me.LayoutControlGroup4.Text = "تغییر نام واحد"
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.txtNewNumber
        Me.LayoutControlItem8.Location = New System.Drawing.Point(82, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(178, 34)
        Me.LayoutControlItem8.Text = "نام جدید"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(55, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnChangeUnitNo
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(82, 34)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.BtnDeleteUnit
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(266, 26)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 523)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(266, 10)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.chkAutoSaveChanges
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 500)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(266, 23)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LabelControl21
        '
        Me.LabelControl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl21.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl21.Appearance.Options.UseBackColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(984, 55)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl21.TabIndex = 29
        Me.LabelControl21.Text = "گروه"
        '
        'btnAddNewUnit
        '
        Me.btnAddNewUnit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddNewUnit.Image = CType(resources.GetObject("btnAddNewUnit.Image"), System.Drawing.Image)
        Me.btnAddNewUnit.Location = New System.Drawing.Point(912, 492)
        Me.btnAddNewUnit.Name = "btnAddNewUnit"
        Me.btnAddNewUnit.Size = New System.Drawing.Size(114, 36)
        Me.btnAddNewUnit.TabIndex = 2
        Me.btnAddNewUnit.Text = "واحد جدید"
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.Horizontal
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Docking.AutoHideContainer", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanelOperations)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(1031, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 538)
        '
        'DockPanelOperations
        '
        Me.DockPanelOperations.Appearance.Options.UseTextOptions = True
        Me.DockPanelOperations.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DockPanelOperations.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanelOperations.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanelOperations.ID = New System.Guid("d96c11da-92c1-405b-b1c1-550f30ef2f15")
        Me.DockPanelOperations.Image = CType(resources.GetObject("DockPanelOperations.Image"), System.Drawing.Image)
        Me.DockPanelOperations.Location = New System.Drawing.Point(0, 0)
        Me.DockPanelOperations.Name = "DockPanelOperations"
        Me.DockPanelOperations.Options.FloatOnDblClick = False
        Me.DockPanelOperations.Options.ShowAutoHideButton = False
        Me.DockPanelOperations.Options.ShowCloseButton = False
        Me.DockPanelOperations.OriginalSize = New System.Drawing.Size(296, 109)
        Me.DockPanelOperations.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanelOperations.SavedIndex = 0
        Me.DockPanelOperations.Size = New System.Drawing.Size(296, 538)
        Me.DockPanelOperations.TabText = "عملیات کاربری"
        Me.DockPanelOperations.Text = "عملیات کاربری"
        Me.DockPanelOperations.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(287, 511)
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
        'ListBoxControlUnitInfo
        '
        Me.ListBoxControlUnitInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxControlUnitInfo.ColumnWidth = 360
        Me.ListBoxControlUnitInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBoxControlUnitInfo.Items.AddRange(New Object() {"دارنده حساب", "صاحب سر قفلی:", "ساکن:"})
        Me.ListBoxControlUnitInfo.Location = New System.Drawing.Point(117, 422)
        Me.ListBoxControlUnitInfo.MultiColumn = True
        Me.ListBoxControlUnitInfo.Name = "ListBoxControlUnitInfo"
        Me.ListBoxControlUnitInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListBoxControlUnitInfo.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBoxControlUnitInfo.Size = New System.Drawing.Size(909, 56)
        Me.ListBoxControlUnitInfo.TabIndex = 0
        '
        'btnViewEdit
        '
        Me.btnViewEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnViewEdit.Location = New System.Drawing.Point(4, 422)
        Me.btnViewEdit.Name = "btnViewEdit"
        Me.btnViewEdit.Size = New System.Drawing.Size(111, 56)
        Me.btnViewEdit.TabIndex = 1
        Me.btnViewEdit.Text = "اطلاعات مالکیت واحد"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Excel File Files|*.xlsx|All Files|*.*"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "UnitsTable"
        Me.SaveFileDialog1.Filter = "Excel File Files|*.xlsx|All Files|*.*"
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(1022, 40)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "    تغییرات شما در صورتی ثبت شده محسوب خواهد شد که آن را ذخیره نمایید."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupSelector1
        '
        Me.GroupSelector1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(760, 49)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(221, 28)
        Me.GroupSelector1.TabIndex = 33
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(389, 234)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 95
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font(resources.GetString("LabelControl1.Appearance.Font"), 12.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(291, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "ارسال اطلاعات با موفقیت انجام شد."
        '
        'mngUnit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1069, 538)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.GroupSelector1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBoxControlUnitInfo)
        Me.Controls.Add(Me.btnAddNewUnit)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.Controls.Add(Me.grdUnits)
        Me.Controls.Add(Me.btnViewEdit)
        Me.Controls.Add(Me.hideContainerRight)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(792, 576)
        Me.Name = "mngUnit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مدیریت واحد های ساختمان"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.chkAutoSaveChanges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNewNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbNewGroups.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgChangeGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanelOperations.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListBoxControlUnitInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdUnits As DevExpress.XtraGrid.GridControl
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnChangeGroup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbNewGroups As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents btnChangeUnitNo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNewNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAddNewUnit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnDeleteUnit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkAutoSaveChanges As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents grdviewUnit As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGroupGroupName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoomCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colstage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMetraj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsEmpty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoCharge As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents colGasCounter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarghCounter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWaterCounter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPostalcode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGeoLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanelOperations As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents ListBoxControlUnitInfo As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents btnViewEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgChangeGroup As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents colPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDefaultChargeAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOwnerPaymentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTenantPaymentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupSelector1 As Zenrerix.GroupSelector
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colGroupId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colGasBillingID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colElectricityBillingID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWaterBillingID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhoneBillingID As DevExpress.XtraGrid.Columns.GridColumn
End Class
