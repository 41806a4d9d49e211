<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optContractEdit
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
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optContractEdit))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.chkHaveReminder = New DevExpress.XtraEditors.CheckEdit()
        Me.slueProject = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.spnedtPeriodicServicesDays = New DevExpress.XtraEditors.SpinEdit()
        Me.slueContractor = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJob = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PersianDatePickerEndDate = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerStartDate = New PersianDatePicker.PersianDatePicker()
        Me.CalcEditPaymentsAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.spnedtPaymentsNumber = New DevExpress.XtraEditors.SpinEdit()
        Me.CalcEditAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.txtTitle = New DevExpress.XtraEditors.TextEdit()
        Me.slueContractType = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.slueContractTypeView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCTId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCTTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCTMandatory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCTCostKindId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.chkHaveReminder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueProject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtPeriodicServicesDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueContractor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditPaymentsAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnedtPaymentsNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueContractType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueContractTypeView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.chkHaveReminder)
        Me.LayoutControl1.Controls.Add(Me.slueProject)
        Me.LayoutControl1.Controls.Add(Me.spnedtPeriodicServicesDays)
        Me.LayoutControl1.Controls.Add(Me.slueContractor)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerEndDate)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerStartDate)
        Me.LayoutControl1.Controls.Add(Me.CalcEditPaymentsAmount)
        Me.LayoutControl1.Controls.Add(Me.spnedtPaymentsNumber)
        Me.LayoutControl1.Controls.Add(Me.CalcEditAmount)
        Me.LayoutControl1.Controls.Add(Me.txtTitle)
        Me.LayoutControl1.Controls.Add(Me.slueContractType)
        Me.LayoutControl1.Controls.Add(Me.btnEdit)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(419, 442)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'chkHaveReminder
        '
        Me.chkHaveReminder.EditValue = True
        Me.chkHaveReminder.Location = New System.Drawing.Point(12, 272)
        Me.chkHaveReminder.Name = "chkHaveReminder"
        Me.chkHaveReminder.Properties.Caption = "مطلع شود"
        Me.chkHaveReminder.Size = New System.Drawing.Size(293, 19)
        Me.chkHaveReminder.StyleController = Me.LayoutControl1
        Me.chkHaveReminder.TabIndex = 104
        '
        'slueProject
        '
        Me.slueProject.Location = New System.Drawing.Point(12, 248)
        Me.slueProject.Name = "slueProject"
        Me.slueProject.Properties.ActionButtonIndex = 1
        Me.slueProject.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.slueProject.Properties.DisplayMember = "Title"
        Me.slueProject.Properties.NullText = ""
        Me.slueProject.Properties.ValueMember = "ID"
        Me.slueProject.Properties.View = Me.GridView3
        Me.slueProject.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.slueProject.Size = New System.Drawing.Size(293, 20)
        Me.slueProject.StyleController = Me.LayoutControl1
        Me.slueProject.TabIndex = 95
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn10, Me.GridColumn11})
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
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
        Me.GridColumn10.Caption = "عنوان"
        Me.GridColumn10.FieldName = "Title"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 0
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "تایخ ایجاد"
        Me.GridColumn11.FieldName = "CreateDateIrt"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        '
        'spnedtPeriodicServicesDays
        '
        Me.spnedtPeriodicServicesDays.EditValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.spnedtPeriodicServicesDays.Location = New System.Drawing.Point(12, 224)
        Me.spnedtPeriodicServicesDays.Name = "spnedtPeriodicServicesDays"
        Me.spnedtPeriodicServicesDays.Properties.Appearance.Options.UseTextOptions = True
        Me.spnedtPeriodicServicesDays.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.spnedtPeriodicServicesDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnedtPeriodicServicesDays.Properties.MaxValue = New Decimal(New Integer() {365, 0, 0, 0})
        Me.spnedtPeriodicServicesDays.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnedtPeriodicServicesDays.Size = New System.Drawing.Size(293, 20)
        Me.spnedtPeriodicServicesDays.StyleController = Me.LayoutControl1
        Me.spnedtPeriodicServicesDays.TabIndex = 106
        '
        'slueContractor
        '
        Me.slueContractor.Location = New System.Drawing.Point(12, 200)
        Me.slueContractor.Name = "slueContractor"
        Me.slueContractor.Properties.ActionButtonIndex = 1
        Me.slueContractor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.slueContractor.Properties.DisplayMember = "Name"
        Me.slueContractor.Properties.NullText = ""
        Me.slueContractor.Properties.ValueMember = "ID"
        Me.slueContractor.Properties.View = Me.GridView2
        Me.slueContractor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.slueContractor.Size = New System.Drawing.Size(293, 20)
        Me.slueContractor.StyleController = Me.LayoutControl1
        Me.slueContractor.TabIndex = 95
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "اجباری"
        Me.DxValidationProvider1.SetValidationRule(Me.slueContractor, ConditionValidationRule1)
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.colName, Me.colJob})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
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
        Me.colName.Caption = "عنوان"
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        '
        'colJob
        '
        Me.colJob.Caption = "شغل"
        Me.colJob.FieldName = "Job"
        Me.colJob.Name = "colJob"
        Me.colJob.Visible = True
        Me.colJob.VisibleIndex = 1
        '
        'PersianDatePickerEndDate
        '
        Me.PersianDatePickerEndDate.EnterMoveNextControl = False
        Me.PersianDatePickerEndDate.LoadEmpty = False
        Me.PersianDatePickerEndDate.Location = New System.Drawing.Point(12, 166)
        Me.PersianDatePickerEndDate.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePickerEndDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerEndDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerEndDate.Name = "PersianDatePickerEndDate"
        Me.PersianDatePickerEndDate.ReadOnly = False
        Me.PersianDatePickerEndDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerEndDate.Serial = "03751"
        Me.PersianDatePickerEndDate.Size = New System.Drawing.Size(293, 30)
        Me.PersianDatePickerEndDate.TabIndex = 95
        '
        'PersianDatePickerStartDate
        '
        Me.PersianDatePickerStartDate.EnterMoveNextControl = False
        Me.PersianDatePickerStartDate.LoadEmpty = False
        Me.PersianDatePickerStartDate.Location = New System.Drawing.Point(12, 132)
        Me.PersianDatePickerStartDate.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePickerStartDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerStartDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerStartDate.Name = "PersianDatePickerStartDate"
        Me.PersianDatePickerStartDate.ReadOnly = False
        Me.PersianDatePickerStartDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerStartDate.Serial = "03751"
        Me.PersianDatePickerStartDate.Size = New System.Drawing.Size(293, 30)
        Me.PersianDatePickerStartDate.TabIndex = 58
        '
        'CalcEditPaymentsAmount
        '
        Me.CalcEditPaymentsAmount.Location = New System.Drawing.Point(12, 108)
        Me.CalcEditPaymentsAmount.Name = "CalcEditPaymentsAmount"
        Me.CalcEditPaymentsAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditPaymentsAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditPaymentsAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditPaymentsAmount.Properties.Mask.EditMask = "n0"
        Me.CalcEditPaymentsAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditPaymentsAmount.Properties.MaxLength = 10
        Me.CalcEditPaymentsAmount.Size = New System.Drawing.Size(293, 20)
        Me.CalcEditPaymentsAmount.StyleController = Me.LayoutControl1
        Me.CalcEditPaymentsAmount.TabIndex = 102
        '
        'spnedtPaymentsNumber
        '
        Me.spnedtPaymentsNumber.EditValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.spnedtPaymentsNumber.Location = New System.Drawing.Point(12, 84)
        Me.spnedtPaymentsNumber.Name = "spnedtPaymentsNumber"
        Me.spnedtPaymentsNumber.Properties.Appearance.Options.UseTextOptions = True
        Me.spnedtPaymentsNumber.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.spnedtPaymentsNumber.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnedtPaymentsNumber.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spnedtPaymentsNumber.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnedtPaymentsNumber.Size = New System.Drawing.Size(293, 20)
        Me.spnedtPaymentsNumber.StyleController = Me.LayoutControl1
        Me.spnedtPaymentsNumber.TabIndex = 105
        '
        'CalcEditAmount
        '
        Me.CalcEditAmount.Location = New System.Drawing.Point(12, 60)
        Me.CalcEditAmount.Name = "CalcEditAmount"
        Me.CalcEditAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditAmount.Properties.Mask.EditMask = "n0"
        Me.CalcEditAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditAmount.Properties.MaxLength = 10
        Me.CalcEditAmount.Size = New System.Drawing.Size(293, 20)
        Me.CalcEditAmount.StyleController = Me.LayoutControl1
        Me.CalcEditAmount.TabIndex = 101
        '
        'txtTitle
        '
        Me.txtTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitle.EditValue = ""
        Me.txtTitle.Location = New System.Drawing.Point(12, 36)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtTitle.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTitle.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTitle.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTitle.Properties.NullValuePrompt = "به صورت خودکار تولید می گردد در صورت تمایل عنوان را در اینجا تغییر دهید"
        Me.txtTitle.Properties.NullValuePromptShowForEmptyValue = True
        Me.txtTitle.Size = New System.Drawing.Size(293, 20)
        Me.txtTitle.StyleController = Me.LayoutControl1
        Me.txtTitle.TabIndex = 102
        Me.txtTitle.Visible = False
        '
        'slueContractType
        '
        Me.slueContractType.Location = New System.Drawing.Point(12, 12)
        Me.slueContractType.Name = "slueContractType"
        Me.slueContractType.Properties.ActionButtonIndex = 1
        Me.slueContractType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.slueContractType.Properties.DisplayMember = "Title"
        Me.slueContractType.Properties.NullText = ""
        Me.slueContractType.Properties.ValueMember = "ID"
        Me.slueContractType.Properties.View = Me.slueContractTypeView
        Me.slueContractType.Size = New System.Drawing.Size(293, 20)
        Me.slueContractType.StyleController = Me.LayoutControl1
        Me.slueContractType.TabIndex = 101
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "اجباری"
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
        Me.colCTTitle.Caption = "عنوان"
        Me.colCTTitle.FieldName = "Title"
        Me.colCTTitle.Name = "colCTTitle"
        Me.colCTTitle.Visible = True
        Me.colCTTitle.VisibleIndex = 0
        '
        'colCTMandatory
        '
        Me.colCTMandatory.Caption = "اجباری"
        Me.colCTMandatory.FieldName = "Mandatory"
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
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.Location = New System.Drawing.Point(241, 392)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(166, 38)
        Me.btnEdit.StyleController = Me.LayoutControl1
        Me.btnEdit.TabIndex = 11
        Me.btnEdit.Text = "ثبت تغییرات"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 392)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(143, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "انصراف"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.LayoutControlItem7, Me.EmptySpaceItem1, Me.LayoutControlItem5, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem1, Me.LayoutControlItem11, Me.LayoutControlItem14, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.EmptySpaceItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(419, 442)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnClose
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 380)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(147, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnEdit
        Me.LayoutControlItem7.Location = New System.Drawing.Point(229, 380)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(170, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(147, 380)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(82, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.slueContractType
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(399, 24)
        Me.LayoutControlItem5.Text = "نوع قرارداد"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem12.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem12.Control = Me.txtTitle
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(399, 24)
        Me.LayoutControlItem12.Text = "عنوان"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem13.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem13.Control = Me.CalcEditAmount
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(399, 24)
        Me.LayoutControlItem13.Text = "مبلغ کل"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.spnedtPaymentsNumber
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(399, 24)
        Me.LayoutControlItem1.Text = "تعداد پرداخت"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem11.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem11.Control = Me.CalcEditPaymentsAmount
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(399, 24)
        Me.LayoutControlItem11.Text = "مبلغ هر پرداخت"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem14.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem14.Control = Me.PersianDatePickerStartDate
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(399, 34)
        Me.LayoutControlItem14.Text = "تاریخ شروع"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.PersianDatePickerEndDate
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 154)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(399, 34)
        Me.LayoutControlItem2.Text = "تاریخ پایان"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.slueContractor
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 188)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(399, 24)
        Me.LayoutControlItem3.Text = "پیمانکار"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.spnedtPeriodicServicesDays
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 212)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(399, 24)
        Me.LayoutControlItem4.Text = "مهلت خدمات دوره ای"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem8.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem8.Control = Me.slueProject
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 236)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(399, 24)
        Me.LayoutControlItem8.Text = "پروژه"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(99, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.chkHaveReminder
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 260)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(399, 23)
        Me.LayoutControlItem9.Text = "یاد آوری"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(99, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 283)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(399, 97)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'optContractEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(419, 442)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optContractEdit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ارتقا420ویرایش قرارداد"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.chkHaveReminder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueProject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtPeriodicServicesDays.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueContractor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditPaymentsAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnedtPaymentsNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueContractType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueContractTypeView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents slueContractType As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents slueContractTypeView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCTId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCTTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCTMandatory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCTCostKindId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents spnedtPaymentsNumber As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditPaymentsAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerStartDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerEndDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents slueContractor As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJob As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents spnedtPeriodicServicesDays As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents slueProject As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkHaveReminder As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
End Class
