<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class optAssetHistoryEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optAssetHistoryEdit))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtCostId = New DevExpress.XtraEditors.TextEdit()
        Me.PersonSelector1 = New Zenrerix.PersonSelector()
        Me.SearchLookUpEditAssetSerial = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtAction = New DevExpress.XtraEditors.TextEdit()
        Me.txtAssetType = New DevExpress.XtraEditors.TextEdit()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerDate = New PersianDatePicker.PersianDatePicker()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPerson = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCost = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtCostId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEditAssetSerial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAction.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAssetType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.txtCostId)
        Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl1.Controls.Add(Me.SearchLookUpEditAssetSerial)
        Me.LayoutControl1.Controls.Add(Me.txtAction)
        Me.LayoutControl1.Controls.Add(Me.txtAssetType)
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnSaveChanges)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDate)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(343, 332)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'txtCostId
        '
        Me.txtCostId.Location = New System.Drawing.Point(12, 180)
        Me.txtCostId.Name = "txtCostId"
        Me.txtCostId.Properties.Mask.EditMask = "[0-9\.]+"
        Me.txtCostId.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCostId.Size = New System.Drawing.Size(226, 20)
        Me.txtCostId.StyleController = Me.LayoutControl1
        Me.txtCostId.TabIndex = 16
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = True
        Me.PersonSelector1.CanClear = True
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(12, 148)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = False
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = False
        Me.PersonSelector1.ShowUnitCodeColumn = False
        Me.PersonSelector1.Size = New System.Drawing.Size(226, 28)
        Me.PersonSelector1.TabIndex = 15
        Me.PersonSelector1.WithUnknown = False
        '
        'SearchLookUpEditAssetSerial
        '
        Me.SearchLookUpEditAssetSerial.Location = New System.Drawing.Point(12, 204)
        Me.SearchLookUpEditAssetSerial.Name = "SearchLookUpEditAssetSerial"
        Me.SearchLookUpEditAssetSerial.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchLookUpEditAssetSerial.Properties.NullText = ""
        Me.SearchLookUpEditAssetSerial.Properties.ValueMember = "Id"
        Me.SearchLookUpEditAssetSerial.Properties.View = Me.SearchLookUpEdit1View
        Me.SearchLookUpEditAssetSerial.Size = New System.Drawing.Size(226, 20)
        Me.SearchLookUpEditAssetSerial.StyleController = Me.LayoutControl1
        Me.SearchLookUpEditAssetSerial.TabIndex = 6
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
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
        Me.GridColumn2.Caption = "Serial"
        Me.GridColumn2.FieldName = "SerialNo"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Active Serial"
        Me.GridColumn3.FieldName = "ActiveSerialNo"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'txtAction
        '
        Me.txtAction.Location = New System.Drawing.Point(13, 87)
        Me.txtAction.Name = "txtAction"
        Me.txtAction.Properties.ReadOnly = True
        Me.txtAction.Size = New System.Drawing.Size(224, 20)
        Me.txtAction.StyleController = Me.LayoutControl1
        Me.txtAction.TabIndex = 14
        '
        'txtAssetType
        '
        Me.txtAssetType.Location = New System.Drawing.Point(13, 31)
        Me.txtAssetType.Name = "txtAssetType"
        Me.txtAssetType.Properties.ReadOnly = True
        Me.txtAssetType.Size = New System.Drawing.Size(224, 20)
        Me.txtAssetType.StyleController = Me.LayoutControl1
        Me.txtAssetType.TabIndex = 13
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(13, 55)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = True
        Me.GroupSelector1.Size = New System.Drawing.Size(224, 28)
        Me.GroupSelector1.TabIndex = 12
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 282)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(85, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "انصراف"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(235, 282)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(96, 38)
        Me.btnSaveChanges.StyleController = Me.LayoutControl1
        Me.btnSaveChanges.TabIndex = 10
        Me.btnSaveChanges.Text = "ذخیره"
        '
        'PersianDatePickerDate
        '
        Me.PersianDatePickerDate.EnterMoveNextControl = False
        Me.PersianDatePickerDate.LoadEmpty = False
        Me.PersianDatePickerDate.Location = New System.Drawing.Point(12, 114)
        Me.PersianDatePickerDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerDate.Name = "PersianDatePickerDate"
        Me.PersianDatePickerDate.ReadOnly = False
        Me.PersianDatePickerDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDate.Serial = "YOUR_DATEPICKER_SERIAL"
        Me.PersianDatePickerDate.Size = New System.Drawing.Size(226, 30)
        Me.PersianDatePickerDate.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.lciDate, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.EmptySpaceItem2, Me.LayoutControlGroup2, Me.LayoutControlItem7, Me.lciCost, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(343, 332)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(89, 270)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(134, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciDate
        '
        Me.lciDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciDate.Control = Me.PersianDatePickerDate
        Me.lciDate.Location = New System.Drawing.Point(0, 102)
        Me.lciDate.Name = "lciDate"
        Me.lciDate.Size = New System.Drawing.Size(323, 34)
        Me.lciDate.Text = "تاریخ عملیات"
        Me.lciDate.TextSize = New System.Drawing.Size(90, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnSaveChanges
        Me.LayoutControlItem4.Location = New System.Drawing.Point(223, 270)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(100, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnClose
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 270)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(89, 42)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 216)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(323, 54)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.LayoutControlItem2, Me.lciPerson})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(323, 102)
        Me.LayoutControlGroup2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 2)
        Me.LayoutControlGroup2.Text = "عملیات نسخه قبلی:"
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem6.Control = Me.txtAssetType
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(321, 24)
        Me.LayoutControlItem6.Text = "نوع دارایی:"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(90, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.GroupSelector1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(321, 32)
        Me.LayoutControlItem2.Text = "گروه:"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(90, 13)
        '
        'lciPerson
        '
        Me.lciPerson.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPerson.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPerson.Control = Me.txtAction
        Me.lciPerson.Location = New System.Drawing.Point(0, 56)
        Me.lciPerson.Name = "lciPerson"
        Me.lciPerson.Size = New System.Drawing.Size(321, 24)
        Me.lciPerson.Text = "عملیات"
        Me.lciPerson.TextSize = New System.Drawing.Size(90, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem7.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem7.Control = Me.SearchLookUpEditAssetSerial
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 192)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(323, 24)
        Me.LayoutControlItem7.Text = "سریال"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(90, 13)
        '
        'lciCost
        '
        Me.lciCost.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCost.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCost.Control = Me.txtCostId
        Me.lciCost.Location = New System.Drawing.Point(0, 168)
        Me.lciCost.Name = "lciCost"
        Me.lciCost.Size = New System.Drawing.Size(323, 24)
        Me.lciCost.Text = "شناسه هزینه"
        Me.lciCost.TextSize = New System.Drawing.Size(90, 13)
        Me.lciCost.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.PersonSelector1
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 136)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(147, 32)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(323, 32)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "فرد/واحد سازمانی"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(90, 13)
        '
        'optAssetHistoryEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(343, 332)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optAssetHistoryEdit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ویرایش عملیات دارایی"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtCostId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEditAssetSerial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAction.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAssetType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lciDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Private WithEvents PersianDatePickerDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents GroupSelector1 As GroupSelector
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtAssetType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtAction As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciPerson As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SearchLookUpEditAssetSerial As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersonSelector1 As PersonSelector
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtCostId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciCost As DevExpress.XtraLayout.LayoutControlItem
End Class
