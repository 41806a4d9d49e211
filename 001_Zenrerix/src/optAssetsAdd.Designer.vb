<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optAssetsAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optAssetsAdd))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PersonSelector1 = New PersonSelector()
        Me.MemoExEditDescription = New DevExpress.XtraEditors.MemoExEdit()
        Me.GroupSelector1 = New GroupSelector()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNumber = New DevExpress.XtraEditors.TextEdit()
        Me.txtSerial = New DevExpress.XtraEditors.TextEdit()
        Me.chkWithSerialNumber = New DevExpress.XtraEditors.CheckEdit()
        Me.PersianDatePickerDate = New PersianDatePicker.PersianDatePicker()
        Me.spnCount = New DevExpress.XtraEditors.SpinEdit()
        Me.SearchLookUpEditAssetType = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciCount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSerial = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciNumber = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lcgGroup = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDescription = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.MemoExEditDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWithSerialNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEditAssetType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSerial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditDescription)
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnSaveChanges)
        Me.LayoutControl1.Controls.Add(Me.txtNumber)
        Me.LayoutControl1.Controls.Add(Me.txtSerial)
        Me.LayoutControl1.Controls.Add(Me.chkWithSerialNumber)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDate)
        Me.LayoutControl1.Controls.Add(Me.spnCount)
        Me.LayoutControl1.Controls.Add(Me.SearchLookUpEditAssetType)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(343, 359)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = True
        Me.PersonSelector1.CanClear = True
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(12, 221)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = False
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = False
        Me.PersonSelector1.ShowUnitCodeColumn = False
        Me.PersonSelector1.Size = New System.Drawing.Size(254, 28)
        Me.PersonSelector1.TabIndex = 17
        Me.PersonSelector1.WithUnknown = False
        '
        'MemoExEditDescription
        '
        Me.MemoExEditDescription.Location = New System.Drawing.Point(12, 102)
        Me.MemoExEditDescription.Name = "MemoExEditDescription"
        Me.MemoExEditDescription.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditDescription.Size = New System.Drawing.Size(254, 20)
        Me.MemoExEditDescription.StyleController = Me.LayoutControl1
        Me.MemoExEditDescription.TabIndex = 12
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(12, 46)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(254, 28)
        Me.GroupSelector1.TabIndex = 11
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 309)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(81, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "انصراف"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(233, 309)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(98, 38)
        Me.btnSaveChanges.StyleController = Me.LayoutControl1
        Me.btnSaveChanges.TabIndex = 10
        Me.btnSaveChanges.Text = "ثبت تغییرات"
        '
        'txtNumber
        '
        Me.txtNumber.Location = New System.Drawing.Point(12, 197)
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Size = New System.Drawing.Size(254, 20)
        Me.txtNumber.StyleController = Me.LayoutControl1
        Me.txtNumber.TabIndex = 8
        '
        'txtSerial
        '
        Me.txtSerial.Location = New System.Drawing.Point(12, 173)
        Me.txtSerial.Name = "txtSerial"
        Me.txtSerial.Size = New System.Drawing.Size(254, 20)
        Me.txtSerial.StyleController = Me.LayoutControl1
        Me.txtSerial.TabIndex = 7
        '
        'chkWithSerialNumber
        '
        Me.chkWithSerialNumber.Location = New System.Drawing.Point(12, 126)
        Me.chkWithSerialNumber.Name = "chkWithSerialNumber"
        Me.chkWithSerialNumber.Properties.Caption = "سریال باید داشته باشد"
        Me.chkWithSerialNumber.Size = New System.Drawing.Size(254, 19)
        Me.chkWithSerialNumber.StyleController = Me.LayoutControl1
        Me.chkWithSerialNumber.TabIndex = 6
        '
        'PersianDatePickerDate
        '
        Me.PersianDatePickerDate.EnterMoveNextControl = False
        Me.PersianDatePickerDate.LoadEmpty = False
        Me.PersianDatePickerDate.Location = New System.Drawing.Point(12, 12)
        Me.PersianDatePickerDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerDate.Name = "PersianDatePickerDate"
        Me.PersianDatePickerDate.ReadOnly = False
        Me.PersianDatePickerDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDate.Serial = ""
        Me.PersianDatePickerDate.Size = New System.Drawing.Size(254, 30)
        Me.PersianDatePickerDate.TabIndex = 4
        '
        'spnCount
        '
        Me.spnCount.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnCount.Location = New System.Drawing.Point(12, 149)
        Me.spnCount.Name = "spnCount"
        Me.spnCount.Properties.Appearance.Options.UseTextOptions = True
        Me.spnCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.spnCount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnCount.Properties.MaxValue = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.spnCount.Size = New System.Drawing.Size(254, 20)
        Me.spnCount.StyleController = Me.LayoutControl1
        Me.spnCount.TabIndex = 5
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule1.ErrorText = "تعداد باید بزرگتر از صفر باشد"
        ConditionValidationRule1.Value1 = 0.0R
        Me.DxValidationProvider1.SetValidationRule(Me.spnCount, ConditionValidationRule1)
        '
        'SearchLookUpEditAssetType
        '
        Me.SearchLookUpEditAssetType.Location = New System.Drawing.Point(12, 78)
        Me.SearchLookUpEditAssetType.Name = "SearchLookUpEditAssetType"
        Me.SearchLookUpEditAssetType.Properties.ActionButtonIndex = 1
        Me.SearchLookUpEditAssetType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchLookUpEditAssetType.Properties.DisplayMember = "Title"
        Me.SearchLookUpEditAssetType.Properties.NullText = "نوع..."
        Me.SearchLookUpEditAssetType.Properties.ValueMember = "Id"
        Me.SearchLookUpEditAssetType.Properties.View = Me.SearchLookUpEdit1View
        Me.SearchLookUpEditAssetType.Size = New System.Drawing.Size(254, 20)
        Me.SearchLookUpEditAssetType.StyleController = Me.LayoutControl1
        Me.SearchLookUpEditAssetType.TabIndex = 4
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "نوع دارائی را مشخص نمایید"
        Me.DxValidationProvider1.SetValidationRule(Me.SearchLookUpEditAssetType, ConditionValidationRule2)
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Id"
        Me.GridColumn1.FieldName = "Id"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "کد"
        Me.GridColumn2.FieldName = "Code"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "گروه"
        Me.GridColumn3.FieldName = "Title"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "نام حسابداری"
        Me.GridColumn4.FieldName = "Title"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.EmptySpaceItem1, Me.lciCount, Me.LayoutControlItem3, Me.lciSerial, Me.lciNumber, Me.lciDate, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.EmptySpaceItem2, Me.lcgGroup, Me.lciDescription, Me.LayoutControlItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(343, 359)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.SearchLookUpEditAssetType
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 66)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(323, 24)
        Me.LayoutControlItem1.Text = "نوع دارایی"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(62, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(85, 297)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(136, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciCount
        '
        Me.lciCount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCount.Control = Me.spnCount
        Me.lciCount.Location = New System.Drawing.Point(0, 137)
        Me.lciCount.Name = "lciCount"
        Me.lciCount.Size = New System.Drawing.Size(323, 24)
        Me.lciCount.Text = "تعداد"
        Me.lciCount.TextSize = New System.Drawing.Size(62, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.chkWithSerialNumber
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 114)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(323, 23)
        Me.LayoutControlItem3.Text = "هر دارایی"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(62, 13)
        '
        'lciSerial
        '
        Me.lciSerial.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciSerial.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciSerial.Control = Me.txtSerial
        Me.lciSerial.Location = New System.Drawing.Point(0, 161)
        Me.lciSerial.Name = "lciSerial"
        Me.lciSerial.Size = New System.Drawing.Size(323, 24)
        Me.lciSerial.Text = "سریال"
        Me.lciSerial.TextSize = New System.Drawing.Size(62, 13)
        Me.lciSerial.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciNumber
        '
        Me.lciNumber.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciNumber.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciNumber.Control = Me.txtNumber
        Me.lciNumber.Location = New System.Drawing.Point(0, 185)
        Me.lciNumber.Name = "lciNumber"
        Me.lciNumber.Size = New System.Drawing.Size(323, 24)
        Me.lciNumber.Text = "شماره"
        Me.lciNumber.TextSize = New System.Drawing.Size(62, 13)
        Me.lciNumber.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciDate
        '
        Me.lciDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciDate.Control = Me.PersianDatePickerDate
        Me.lciDate.Location = New System.Drawing.Point(0, 0)
        Me.lciDate.Name = "lciDate"
        Me.lciDate.Size = New System.Drawing.Size(323, 34)
        Me.lciDate.Text = "تاریخ"
        Me.lciDate.TextSize = New System.Drawing.Size(62, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnSaveChanges
        Me.LayoutControlItem4.Location = New System.Drawing.Point(221, 297)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(102, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnClose
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 297)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 241)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(323, 56)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'lcgGroup
        '
        Me.lcgGroup.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lcgGroup.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lcgGroup.Control = Me.GroupSelector1
        Me.lcgGroup.Location = New System.Drawing.Point(0, 34)
        Me.lcgGroup.Name = "lcgGroup"
        Me.lcgGroup.Size = New System.Drawing.Size(323, 32)
        Me.lcgGroup.Text = "گروه"
        Me.lcgGroup.TextSize = New System.Drawing.Size(62, 13)
        '
        'lciDescription
        '
        Me.lciDescription.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciDescription.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciDescription.Control = Me.MemoExEditDescription
        Me.lciDescription.Location = New System.Drawing.Point(0, 90)
        Me.lciDescription.Name = "lciDescription"
        Me.lciDescription.Size = New System.Drawing.Size(323, 24)
        Me.lciDescription.Text = "توضیحات"
        Me.lciDescription.TextSize = New System.Drawing.Size(62, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.PersonSelector1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 209)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(119, 32)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(323, 32)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "تحویل دهنده"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(62, 13)
        '
        'optAssetsAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(343, 359)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optAssetsAdd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "اضافه نمودن دارایی جدید"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.MemoExEditDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWithSerialNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEditAssetType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSerial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SearchLookUpEditAssetType As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents spnCount As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lciCount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkWithSerialNumber As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtSerial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciSerial As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciNumber As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Private WithEvents PersianDatePickerDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents GroupSelector1 As GroupSelector
    Friend WithEvents lcgGroup As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoExEditDescription As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents lciDescription As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersonSelector1 As PersonSelector
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
End Class
