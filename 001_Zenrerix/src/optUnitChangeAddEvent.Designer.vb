<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optUnitChangeAddEvent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optUnitChangeAddEvent))
        Me.PersianDatePicker1 = New PersianDatePicker.PersianDatePicker()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.imgcmbStatus = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.grdResidenceRecords = New DevExpress.XtraGrid.GridControl()
        Me.CardView1 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChangeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatusId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colPersonCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonUnitId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PersonSelector1 = New Zenrerix.PersonSelector()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.UnitSelector1 = New Zenrerix.UnitSelector()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciLabel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.imgcmbStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResidenceRecords, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PersianDatePicker1
        '
        Me.PersianDatePicker1.EnterMoveNextControl = False
        Me.PersianDatePicker1.LoadEmpty = False
        Me.PersianDatePicker1.Location = New System.Drawing.Point(224, 341)
        Me.PersianDatePicker1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker1.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker1.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker1.Name = "PersianDatePicker1"
        Me.PersianDatePicker1.ReadOnly = False
        Me.PersianDatePicker1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker1.Serial = "00000000-0000-0000-0000-000000000000"
        Me.PersianDatePicker1.Size = New System.Drawing.Size(250, 30)
        Me.PersianDatePicker1.TabIndex = 23
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.imgcmbStatus)
        Me.LayoutControl1.Controls.Add(Me.grdResidenceRecords)
        Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl1.Controls.Add(Me.SpinEdit1)
        Me.LayoutControl1.Controls.Add(Me.UnitSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnSave)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(724, 511)
        Me.LayoutControl1.TabIndex = 24
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 461)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(81, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 47
        Me.btnClose.Text = "بستن"
        '
        'imgcmbStatus
        '
        Me.imgcmbStatus.Location = New System.Drawing.Point(224, 375)
        Me.imgcmbStatus.Name = "imgcmbStatus"
        Me.imgcmbStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.imgcmbStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("مالک", CType(3, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ساکن", CType(4, Byte), -1)})
        Me.imgcmbStatus.Size = New System.Drawing.Size(228, 20)
        Me.imgcmbStatus.StyleController = Me.LayoutControl1
        Me.imgcmbStatus.TabIndex = 46
        '
        'grdResidenceRecords
        '
        Me.grdResidenceRecords.Location = New System.Drawing.Point(12, 60)
        Me.grdResidenceRecords.MainView = Me.CardView1
        Me.grdResidenceRecords.Name = "grdResidenceRecords"
        Me.grdResidenceRecords.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1})
        Me.grdResidenceRecords.Size = New System.Drawing.Size(700, 215)
        Me.grdResidenceRecords.TabIndex = 43
        Me.grdResidenceRecords.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.CardView1})
        '
        'CardView1
        '
        Me.CardView1.Appearance.FocusedCardCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CardView1.Appearance.FocusedCardCaption.Options.UseFont = True
        Me.CardView1.CardCaptionFormat = "واحد ثبت شده"
        Me.CardView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colChangeDate, Me.colPersonName, Me.colStatusId, Me.colPersonCount, Me.colPersonId, Me.colPersonUnitId})
        Me.CardView1.FocusedCardTopFieldIndex = 0
        Me.CardView1.GridControl = Me.grdResidenceRecords
        Me.CardView1.MaximumCardRows = 1
        Me.CardView1.Name = "CardView1"
        Me.CardView1.OptionsBehavior.AutoPopulateColumns = False
        Me.CardView1.OptionsView.ShowCardExpandButton = False
        Me.CardView1.OptionsView.ShowQuickCustomizeButton = False
        Me.CardView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colChangeDate, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colId
        '
        Me.colId.Caption = "شناسه"
        Me.colId.FieldName = "شناسه"
        Me.colId.Name = "colId"
        '
        'colChangeDate
        '
        Me.colChangeDate.Caption = "تاریخ ثبت"
        Me.colChangeDate.FieldName = "DateStr"
        Me.colChangeDate.Name = "colChangeDate"
        Me.colChangeDate.OptionsColumn.AllowEdit = False
        Me.colChangeDate.OptionsColumn.AllowFocus = False
        Me.colChangeDate.Visible = True
        Me.colChangeDate.VisibleIndex = 0
        '
        'colPersonName
        '
        Me.colPersonName.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonName.Caption = "متصدی"
        Me.colPersonName.FieldName = "PersonFullName"
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.OptionsColumn.AllowEdit = False
        Me.colPersonName.OptionsColumn.AllowFocus = False
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 1
        '
        'colStatusId
        '
        Me.colStatusId.Caption = "وضعیت سکونت"
        Me.colStatusId.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.colStatusId.FieldName = "StatusId"
        Me.colStatusId.Name = "colStatusId"
        Me.colStatusId.OptionsColumn.AllowEdit = False
        Me.colStatusId.OptionsColumn.AllowFocus = False
        Me.colStatusId.Visible = True
        Me.colStatusId.VisibleIndex = 2
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("اجاره نشین", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("اجاره ای", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("مالک", CType(3, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ساکن", CType(4, Byte), -1)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'colPersonCount
        '
        Me.colPersonCount.Caption = "تعداد نفرات"
        Me.colPersonCount.FieldName = "PersonCount"
        Me.colPersonCount.Name = "colPersonCount"
        Me.colPersonCount.OptionsColumn.AllowEdit = False
        Me.colPersonCount.OptionsColumn.AllowFocus = False
        Me.colPersonCount.Visible = True
        Me.colPersonCount.VisibleIndex = 3
        '
        'colPersonId
        '
        Me.colPersonId.Caption = "شناسه متصدی"
        Me.colPersonId.FieldName = "شناسه متصدی"
        Me.colPersonId.Name = "colPersonId"
        Me.colPersonId.OptionsColumn.AllowEdit = False
        Me.colPersonId.OptionsColumn.AllowFocus = False
        '
        'colPersonUnitId
        '
        Me.colPersonUnitId.Caption = "شناسه واحد"
        Me.colPersonUnitId.FieldName = "شناسه واحد"
        Me.colPersonUnitId.Name = "colPersonUnitId"
        Me.colPersonUnitId.OptionsColumn.AllowEdit = False
        Me.colPersonUnitId.OptionsColumn.AllowFocus = False
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = False
        Me.PersonSelector1.CanClear = False
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(224, 309)
        Me.PersonSelector1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = True
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = True
        Me.PersonSelector1.ShowUnitCodeColumn = True
        Me.PersonSelector1.Size = New System.Drawing.Size(240, 28)
        Me.PersonSelector1.TabIndex = 45
        Me.PersonSelector1.WithUnknown = True
        '
        'SpinEdit1
        '
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(224, 399)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEdit1.Properties.IsFloatValue = False
        Me.SpinEdit1.Properties.Mask.EditMask = "N00"
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SpinEdit1.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit1.Size = New System.Drawing.Size(219, 20)
        Me.SpinEdit1.StyleController = Me.LayoutControl1
        Me.SpinEdit1.TabIndex = 44
        '
        'UnitSelector1
        '
        Me.UnitSelector1.CanClear = False
        Me.UnitSelector1.EditValue = 0
        Me.UnitSelector1.Location = New System.Drawing.Point(12, 12)
        Me.UnitSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.UnitSelector1.Name = "UnitSelector1"
        Me.UnitSelector1.ReadOnly = True
        Me.UnitSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.UnitSelector1.Size = New System.Drawing.Size(674, 28)
        Me.UnitSelector1.TabIndex = 42
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(224, 423)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(276, 22)
        Me.btnSave.StyleController = Me.LayoutControl1
        Me.btnSave.TabIndex = 25
        Me.btnSave.Text = "ذخیره"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.LayoutControlItem4, Me.LayoutControlItem1, Me.LayoutControlGroup2, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.LayoutControlItem8})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(724, 511)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(85, 449)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(619, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.grdResidenceRecords
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 32)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(704, 235)
        Me.LayoutControlItem4.Text = "ثبت های سکونتی واحد"
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(371, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.UnitSelector1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(704, 32)
        Me.LayoutControlItem1.Text = "واحد"
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(21, 13)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.lciLabel, Me.LayoutControlItem7, Me.LayoutControlItem5, Me.LayoutControlItem3})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(200, 267)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(304, 182)
        Me.LayoutControlGroup2.Text = "ثبت جدید"
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem6.Control = Me.PersonSelector1
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(90, 32)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(280, 32)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.Text = "متصدی"
        Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(31, 13)
        Me.LayoutControlItem6.TextToControlDistance = 5
        '
        'lciLabel
        '
        Me.lciLabel.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciLabel.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciLabel.Control = Me.PersianDatePicker1
        Me.lciLabel.Location = New System.Drawing.Point(0, 32)
        Me.lciLabel.Name = "lciLabel"
        Me.lciLabel.Size = New System.Drawing.Size(280, 34)
        Me.lciLabel.Text = "تاریخ ثبت"
        Me.lciLabel.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciLabel.TextSize = New System.Drawing.Size(21, 13)
        Me.lciLabel.TextToControlDistance = 5
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.imgcmbStatus
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 66)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(280, 24)
        Me.LayoutControlItem7.Text = "وضعیت سکونت"
        Me.LayoutControlItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(43, 13)
        Me.LayoutControlItem7.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.SpinEdit1
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 90)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(280, 24)
        Me.LayoutControlItem5.Text = "تعداد نفرات"
        Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(52, 13)
        Me.LayoutControlItem5.TextToControlDistance = 5
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnSave
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 114)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(280, 26)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(504, 267)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(200, 182)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 267)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(200, 182)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnClose
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 449)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'optUnitChangeAddEvent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(724, 511)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optUnitChangeAddEvent"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ثبت های سکونتی"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.imgcmbStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResidenceRecords, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PersianDatePicker1 As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciLabel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents UnitSelector1 As UnitSelector
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersonSelector1 As PersonSelector
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grdResidenceRecords As DevExpress.XtraGrid.GridControl
    Friend WithEvents CardView1 As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChangeDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatusId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonUnitId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents imgcmbStatus As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
End Class
