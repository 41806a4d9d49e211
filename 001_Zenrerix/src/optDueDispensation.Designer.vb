<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optDueDispensation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optDueDispensation))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.btnDispense = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.cmbDispensationType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PersianDatePickerDispenseDate = New PersianDatePicker.PersianDatePicker()
        Me.txtRoundValue = New DevExpress.XtraEditors.TextEdit()
        Me.txtEachUnitPortion = New DevExpress.XtraEditors.TextEdit()
        Me.txtSelectedUnitsCount = New DevExpress.XtraEditors.TextEdit()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtIncomeTypeTitle = New DevExpress.XtraEditors.TextEdit()
        Me.CalcEditIncomeValue = New DevExpress.XtraEditors.CalcEdit()
        Me.trlsUnits = New DevExpress.XtraTreeList.TreeList()
        Me.trlscolDispenseThis = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.trlscolUnitId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolGroup = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.trlscolUnitNo = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolPerson = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemImageComboBoxPersons = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.trlscolAmount = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.cmbOwners = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtIncomeID = New DevExpress.XtraEditors.TextEdit()
        Me.PersianDatePickerIncomeDate = New PersianDatePicker.PersianDatePicker()
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDeselectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.cmbDispensationType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoundValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEachUnitPortion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSelectedUnitsCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeTypeTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditIncomeValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trlsUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbOwners.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDispense
        '
        Me.btnDispense.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDispense.Image = CType(resources.GetObject("btnDispense.Image"), System.Drawing.Image)
        Me.btnDispense.Location = New System.Drawing.Point(536, 471)
        Me.btnDispense.Name = "btnDispense"
        Me.btnDispense.Size = New System.Drawing.Size(211, 38)
        Me.btnDispense.StyleController = Me.LayoutControl1
        Me.btnDispense.TabIndex = 53
        Me.btnDispense.Text = "وصول درآمد"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.cmbDispensationType)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDispenseDate)
        Me.LayoutControl1.Controls.Add(Me.txtRoundValue)
        Me.LayoutControl1.Controls.Add(Me.txtEachUnitPortion)
        Me.LayoutControl1.Controls.Add(Me.txtSelectedUnitsCount)
        Me.LayoutControl1.Controls.Add(Me.MemoEdit1)
        Me.LayoutControl1.Controls.Add(Me.txtIncomeTypeTitle)
        Me.LayoutControl1.Controls.Add(Me.CalcEditIncomeValue)
        Me.LayoutControl1.Controls.Add(Me.trlsUnits)
        Me.LayoutControl1.Controls.Add(Me.cmbOwners)
        Me.LayoutControl1.Controls.Add(Me.txtIncomeID)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerIncomeDate)
        Me.LayoutControl1.Controls.Add(Me.btnDispense)
        Me.LayoutControl1.Controls.Add(Me.btnBack)
        Me.LayoutControl1.Controls.Add(Me.btnDeselectAll)
        Me.LayoutControl1.Controls.Add(Me.btnSelectAll)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(912, 278, 250, 350))
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(759, 521)
        Me.LayoutControl1.TabIndex = 54
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(377, 112)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(150, 28)
        Me.GroupSelector1.TabIndex = 67
        '
        'cmbDispensationType
        '
        Me.cmbDispensationType.EditValue = "وصول به ازای هر یک واحد"
        Me.cmbDispensationType.Location = New System.Drawing.Point(180, 112)
        Me.cmbDispensationType.Name = "cmbDispensationType"
        Me.cmbDispensationType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDispensationType.Properties.Items.AddRange(New Object() {"وصول به ازای هر یک واحد", "وصول متناسب با درآمد هر واحد", "انتخابی"})
        Me.cmbDispensationType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDispensationType.Size = New System.Drawing.Size(158, 20)
        Me.cmbDispensationType.StyleController = Me.LayoutControl1
        Me.cmbDispensationType.TabIndex = 58
        '
        'PersianDatePickerDispenseDate
        '
        Me.PersianDatePickerDispenseDate.EnterMoveNextControl = False
        Me.PersianDatePickerDispenseDate.LoadEmpty = False
        Me.PersianDatePickerDispenseDate.Location = New System.Drawing.Point(12, 112)
        Me.PersianDatePickerDispenseDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDispenseDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDispenseDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerDispenseDate.Name = "PersianDatePickerDispenseDate"
        Me.PersianDatePickerDispenseDate.ReadOnly = False
        Me.PersianDatePickerDispenseDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDispenseDate.Serial = "-1"
        Me.PersianDatePickerDispenseDate.Size = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerDispenseDate.TabIndex = 56
        '
        'txtRoundValue
        '
        Me.txtRoundValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRoundValue.EditValue = "0"
        Me.txtRoundValue.Location = New System.Drawing.Point(329, 403)
        Me.txtRoundValue.Name = "txtRoundValue"
        Me.txtRoundValue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtRoundValue.Properties.Appearance.Options.UseFont = True
        Me.txtRoundValue.Properties.Mask.EditMask = "n0"
        Me.txtRoundValue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtRoundValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtRoundValue.Size = New System.Drawing.Size(145, 20)
        Me.txtRoundValue.StyleController = Me.LayoutControl1
        Me.txtRoundValue.TabIndex = 66
        '
        'txtEachUnitPortion
        '
        Me.txtEachUnitPortion.EditValue = "0"
        Me.txtEachUnitPortion.Location = New System.Drawing.Point(12, 403)
        Me.txtEachUnitPortion.Name = "txtEachUnitPortion"
        Me.txtEachUnitPortion.Properties.Mask.EditMask = "n0"
        Me.txtEachUnitPortion.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtEachUnitPortion.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtEachUnitPortion.Properties.ReadOnly = True
        Me.txtEachUnitPortion.Size = New System.Drawing.Size(243, 20)
        Me.txtEachUnitPortion.StyleController = Me.LayoutControl1
        Me.txtEachUnitPortion.TabIndex = 65
        '
        'txtSelectedUnitsCount
        '
        Me.txtSelectedUnitsCount.EditValue = "0"
        Me.txtSelectedUnitsCount.Location = New System.Drawing.Point(552, 403)
        Me.txtSelectedUnitsCount.Name = "txtSelectedUnitsCount"
        Me.txtSelectedUnitsCount.Properties.ReadOnly = True
        Me.txtSelectedUnitsCount.Size = New System.Drawing.Size(70, 20)
        Me.txtSelectedUnitsCount.StyleController = Me.LayoutControl1
        Me.txtSelectedUnitsCount.TabIndex = 64
        '
        'MemoEdit1
        '
        Me.MemoEdit1.EditValue = "*بنکداران محترم،در صورت وصول آنلاین توسط اکانت خود،نیازی به انجام فرآیند وصول در برنامه نیست.در صورت استفاده از برنامه حسابداری شرکت آلفا،اقدام به انجام وصول آنلاین نمایید."
        Me.MemoEdit1.Location = New System.Drawing.Point(12, 427)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.MemoEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.MemoEdit1.Properties.ReadOnly = True
        Me.MemoEdit1.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MemoEdit1.Size = New System.Drawing.Size(735, 40)
        Me.MemoEdit1.StyleController = Me.LayoutControl1
        Me.MemoEdit1.TabIndex = 63
        '
        'txtIncomeTypeTitle
        '
        Me.txtIncomeTypeTitle.Location = New System.Drawing.Point(24, 42)
        Me.txtIncomeTypeTitle.Name = "txtIncomeTypeTitle"
        Me.txtIncomeTypeTitle.Properties.ReadOnly = True
        Me.txtIncomeTypeTitle.Size = New System.Drawing.Size(664, 20)
        Me.txtIncomeTypeTitle.StyleController = Me.LayoutControl1
        Me.txtIncomeTypeTitle.TabIndex = 62
        '
        'CalcEditIncomeValue
        '
        Me.CalcEditIncomeValue.Location = New System.Drawing.Point(278, 66)
        Me.CalcEditIncomeValue.Name = "CalcEditIncomeValue"
        Me.CalcEditIncomeValue.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditIncomeValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditIncomeValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.CalcEditIncomeValue.Properties.Mask.EditMask = "n0"
        Me.CalcEditIncomeValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditIncomeValue.Properties.ReadOnly = True
        Me.CalcEditIncomeValue.Size = New System.Drawing.Size(145, 20)
        Me.CalcEditIncomeValue.StyleController = Me.LayoutControl1
        Me.CalcEditIncomeValue.TabIndex = 59
        '
        'trlsUnits
        '
        Me.trlsUnits.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.trlscolDispenseThis, Me.trlscolUnitId, Me.trlscolGroup, Me.trlscolUnitNo, Me.trlscolPerson, Me.trlscolAmount})
        Me.trlsUnits.Location = New System.Drawing.Point(12, 146)
        Me.trlsUnits.Name = "trlsUnits"
        Me.trlsUnits.OptionsSelection.MultiSelect = True
        Me.trlsUnits.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.RowFullFocus
        Me.trlsUnits.OptionsView.ShowCheckBoxes = True
        Me.trlsUnits.OptionsView.ShowRoot = False
        Me.trlsUnits.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemImageComboBoxPersons, Me.RepositoryItemTextEdit1})
        Me.trlsUnits.Size = New System.Drawing.Size(666, 227)
        Me.trlsUnits.TabIndex = 58
        '
        'trlscolDispenseThis
        '
        Me.trlscolDispenseThis.Caption = "وصول"
        Me.trlscolDispenseThis.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.trlscolDispenseThis.FieldName = "وصول"
        Me.trlscolDispenseThis.MinWidth = 70
        Me.trlscolDispenseThis.Name = "trlscolDispenseThis"
        Me.trlscolDispenseThis.OptionsColumn.FixedWidth = True
        Me.trlscolDispenseThis.Width = 70
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'trlscolUnitId
        '
        Me.trlscolUnitId.Caption = "Id"
        Me.trlscolUnitId.FieldName = "Id"
        Me.trlscolUnitId.Name = "trlscolUnitId"
        '
        'trlscolGroup
        '
        Me.trlscolGroup.Caption = "گروه"
        Me.trlscolGroup.ColumnEdit = Me.RepositoryItemImageComboBoxGroups
        Me.trlscolGroup.FieldName = "گروه"
        Me.trlscolGroup.MinWidth = 34
        Me.trlscolGroup.Name = "trlscolGroup"
        Me.trlscolGroup.OptionsColumn.AllowEdit = False
        Me.trlscolGroup.OptionsColumn.AllowFocus = False
        Me.trlscolGroup.OptionsColumn.ReadOnly = True
        Me.trlscolGroup.Visible = True
        Me.trlscolGroup.VisibleIndex = 0
        Me.trlscolGroup.Width = 169
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'trlscolUnitNo
        '
        Me.trlscolUnitNo.Caption = "واحد"
        Me.trlscolUnitNo.FieldName = "واحد"
        Me.trlscolUnitNo.Name = "trlscolUnitNo"
        Me.trlscolUnitNo.OptionsColumn.AllowEdit = False
        Me.trlscolUnitNo.OptionsColumn.AllowFocus = False
        Me.trlscolUnitNo.OptionsColumn.FixedWidth = True
        Me.trlscolUnitNo.OptionsColumn.ReadOnly = True
        Me.trlscolUnitNo.Visible = True
        Me.trlscolUnitNo.VisibleIndex = 1
        Me.trlscolUnitNo.Width = 83
        '
        'trlscolPerson
        '
        Me.trlscolPerson.Caption = "شخص"
        Me.trlscolPerson.ColumnEdit = Me.RepositoryItemImageComboBoxPersons
        Me.trlscolPerson.FieldName = "شخص"
        Me.trlscolPerson.Name = "trlscolPerson"
        Me.trlscolPerson.OptionsColumn.AllowEdit = False
        Me.trlscolPerson.OptionsColumn.AllowFocus = False
        Me.trlscolPerson.OptionsColumn.ReadOnly = True
        Me.trlscolPerson.Visible = True
        Me.trlscolPerson.VisibleIndex = 2
        Me.trlscolPerson.Width = 251
        '
        'RepositoryItemImageComboBoxPersons
        '
        Me.RepositoryItemImageComboBoxPersons.AutoHeight = False
        Me.RepositoryItemImageComboBoxPersons.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxPersons.Name = "RepositoryItemImageComboBoxPersons"
        '
        'trlscolAmount
        '
        Me.trlscolAmount.Caption = "انتخابی"
        Me.trlscolAmount.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.trlscolAmount.FieldName = "انتخابی"
        Me.trlscolAmount.Name = "trlscolAmount"
        Me.trlscolAmount.OptionsColumn.AllowMove = False
        Me.trlscolAmount.Visible = True
        Me.trlscolAmount.VisibleIndex = 3
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "n0"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'cmbOwners
        '
        Me.cmbOwners.EditValue = "رسمی"
        Me.cmbOwners.Location = New System.Drawing.Point(556, 112)
        Me.cmbOwners.Name = "cmbOwners"
        Me.cmbOwners.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOwners.Properties.Items.AddRange(New Object() {"رسمی", "قائم مقام", "رسمی و قائم مقام"})
        Me.cmbOwners.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbOwners.Size = New System.Drawing.Size(142, 20)
        Me.cmbOwners.StyleController = Me.LayoutControl1
        Me.cmbOwners.TabIndex = 57
        '
        'txtIncomeID
        '
        Me.txtIncomeID.Location = New System.Drawing.Point(452, 66)
        Me.txtIncomeID.Name = "txtIncomeID"
        Me.txtIncomeID.Properties.ReadOnly = True
        Me.txtIncomeID.Size = New System.Drawing.Size(223, 20)
        Me.txtIncomeID.StyleController = Me.LayoutControl1
        Me.txtIncomeID.TabIndex = 56
        '
        'PersianDatePickerIncomeDate
        '
        Me.PersianDatePickerIncomeDate.Enabled = False
        Me.PersianDatePickerIncomeDate.EnterMoveNextControl = False
        Me.PersianDatePickerIncomeDate.LoadEmpty = False
        Me.PersianDatePickerIncomeDate.Location = New System.Drawing.Point(24, 66)
        Me.PersianDatePickerIncomeDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerIncomeDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerIncomeDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerIncomeDate.Name = "PersianDatePickerIncomeDate"
        Me.PersianDatePickerIncomeDate.ReadOnly = True
        Me.PersianDatePickerIncomeDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerIncomeDate.Serial = "-1"
        Me.PersianDatePickerIncomeDate.Size = New System.Drawing.Size(224, 30)
        Me.PersianDatePickerIncomeDate.TabIndex = 55
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(12, 471)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(192, 38)
        Me.btnBack.StyleController = Me.LayoutControl1
        Me.btnBack.TabIndex = 49
        Me.btnBack.Text = "بازگشت"
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeselectAll.Location = New System.Drawing.Point(12, 377)
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Size = New System.Drawing.Size(192, 22)
        Me.btnDeselectAll.StyleController = Me.LayoutControl1
        Me.btnDeselectAll.TabIndex = 48
        Me.btnDeselectAll.Text = "عدم انتخاب"
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Location = New System.Drawing.Point(536, 377)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(140, 22)
        Me.btnSelectAll.StyleController = Me.LayoutControl1
        Me.btnSelectAll.TabIndex = 47
        Me.btnSelectAll.Text = "انتخاب همه"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.LayoutControlGroup2, Me.LayoutControlItem5, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem17, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem18})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(759, 521)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnBack
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 459)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(196, 42)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnDispense
        Me.LayoutControlItem2.Location = New System.Drawing.Point(524, 459)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(215, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnDeselectAll
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 365)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(196, 26)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnSelectAll
        Me.LayoutControlItem4.Location = New System.Drawing.Point(524, 365)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(144, 26)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.cmbOwners
        Me.LayoutControlItem9.Location = New System.Drawing.Point(544, 100)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(195, 34)
        Me.LayoutControlItem9.Text = "مالکیت:"
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(44, 13)
        Me.LayoutControlItem9.TextToControlDistance = 5
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.trlsUnits
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 134)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(739, 231)
        Me.LayoutControlItem10.Text = "لیست واحدها"
        Me.LayoutControlItem10.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(64, 13)
        Me.LayoutControlItem10.TextToControlDistance = 5
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(196, 459)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(328, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(196, 365)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(328, 26)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(668, 365)
        Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(71, 0)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(71, 10)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(71, 26)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.LayoutControlItem7, Me.LayoutControlItem14, Me.LayoutControlItem8})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(739, 100)
        Me.LayoutControlGroup2.Text = "اطلاعات درآمد مورد نظر"
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.CalcEditIncomeValue
        Me.LayoutControlItem11.Location = New System.Drawing.Point(254, 24)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(174, 34)
        Me.LayoutControlItem11.Text = "مبلغ درآمد:"
        Me.LayoutControlItem11.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem11.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(20, 13)
        Me.LayoutControlItem11.TextToControlDistance = 5
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.PersianDatePickerIncomeDate
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(254, 34)
        Me.LayoutControlItem7.Text = "تاریخ درآمد:"
        Me.LayoutControlItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem7.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(21, 13)
        Me.LayoutControlItem7.TextToControlDistance = 5
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.txtIncomeTypeTitle
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(715, 24)
        Me.LayoutControlItem14.Text = "عنوان درآمد :"
        Me.LayoutControlItem14.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(42, 13)
        Me.LayoutControlItem14.TextToControlDistance = 5
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.txtIncomeID
        Me.LayoutControlItem8.Location = New System.Drawing.Point(428, 24)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(287, 34)
        Me.LayoutControlItem8.Text = "شناسه درآمد:"
        Me.LayoutControlItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem8.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(55, 13)
        Me.LayoutControlItem8.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.MemoEdit1
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 415)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(739, 44)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.txtSelectedUnitsCount
        Me.LayoutControlItem15.Location = New System.Drawing.Point(540, 391)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(199, 24)
        Me.LayoutControlItem15.Text = "واحدهای انتخاب شده:"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(122, 13)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.txtEachUnitPortion
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 391)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(317, 24)
        Me.LayoutControlItem16.Text = "بدهی هر واحد:"
        Me.LayoutControlItem16.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(65, 13)
        Me.LayoutControlItem16.TextToControlDistance = 5
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.txtRoundValue
        Me.LayoutControlItem17.Location = New System.Drawing.Point(317, 391)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(223, 24)
        Me.LayoutControlItem17.Text = "به نزدیکترین مضرب:"
        Me.LayoutControlItem17.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem17.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(69, 13)
        Me.LayoutControlItem17.TextToControlDistance = 5
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.PersianDatePickerDispenseDate
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 100)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(168, 34)
        Me.LayoutControlItem12.Text = "تاریخ وصول:"
        Me.LayoutControlItem12.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(33, 13)
        Me.LayoutControlItem12.TextToControlDistance = 5
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.cmbDispensationType
        Me.LayoutControlItem13.Location = New System.Drawing.Point(168, 100)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(197, 34)
        Me.LayoutControlItem13.Text = "روش وصول:"
        Me.LayoutControlItem13.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(30, 13)
        Me.LayoutControlItem13.TextToControlDistance = 5
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.GroupSelector1
        Me.LayoutControlItem18.Location = New System.Drawing.Point(365, 100)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(179, 34)
        Me.LayoutControlItem18.Text = "گروه"
        Me.LayoutControlItem18.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(20, 13)
        Me.LayoutControlItem18.TextToControlDistance = 5
        '
        'optDueDispensation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnBack
        Me.ClientSize = New System.Drawing.Size(759, 521)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optDueDispensation"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "وصول بدهی"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cmbDispensationType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRoundValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEachUnitPortion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSelectedUnitsCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeTypeTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditIncomeValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trlsUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbOwners.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnDispense As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDeselectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerIncomeDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtIncomeID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbOwners As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents trlsUnits As DevExpress.XtraTreeList.TreeList
    Friend WithEvents trlscolDispenseThis As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents trlscolGroup As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemImageComboBoxGroups As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents trlscolUnitNo As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolPerson As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents CalcEditIncomeValue As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents RepositoryItemImageComboBoxPersons As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents txtIncomeTypeTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtEachUnitPortion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSelectedUnitsCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtRoundValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerDispenseDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbDispensationType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents trlscolAmount As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolUnitId As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents GroupSelector1 As Zenrerix.GroupSelector
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
End Class
