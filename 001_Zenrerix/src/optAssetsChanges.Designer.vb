<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optAssetsChanges
	Inherits DevExpress.XtraEditors.XtraForm

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso Not components Is Nothing Then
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optAssetsChanges))
		Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
		Me.PersonSelector1 = New Zenrerix.PersonSelector()
		Me.SearchLookUpEditAssetSerial = New DevExpress.XtraEditors.SearchLookUpEdit()
		Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.txtCurrentCount = New DevExpress.XtraEditors.TextEdit()
		Me.txtAction = New DevExpress.XtraEditors.TextEdit()
		Me.GroupSelector1 = New Zenrerix.GroupSelector()
		Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
		Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
		Me.txtAssetType = New DevExpress.XtraEditors.TextEdit()
		Me.chkWithSerialNumber = New DevExpress.XtraEditors.CheckEdit()
		Me.PersianDatePickerDate = New PersianDatePicker.PersianDatePicker()
		Me.spnCount = New DevExpress.XtraEditors.SpinEdit()
		Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
		Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
		Me.lciCount = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lciDate = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
		Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
		Me.lcgGroup = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lciCurrentCount = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lciAssetType = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lciSerial = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lciPerson = New DevExpress.XtraLayout.LayoutControlItem()
		CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.LayoutControl1.SuspendLayout()
		CType(Me.SearchLookUpEditAssetSerial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCurrentCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAction.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAssetType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkWithSerialNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.spnCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lciCount, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lciDate, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lcgGroup, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lciCurrentCount, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lciAssetType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lciSerial, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lciPerson, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'LayoutControl1
		'
		Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
		Me.LayoutControl1.Controls.Add(Me.SearchLookUpEditAssetSerial)
		Me.LayoutControl1.Controls.Add(Me.txtCurrentCount)
		Me.LayoutControl1.Controls.Add(Me.txtAction)
		Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
		Me.LayoutControl1.Controls.Add(Me.btnClose)
		Me.LayoutControl1.Controls.Add(Me.btnSaveChanges)
		Me.LayoutControl1.Controls.Add(Me.txtAssetType)
		Me.LayoutControl1.Controls.Add(Me.chkWithSerialNumber)
		Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDate)
		Me.LayoutControl1.Controls.Add(Me.spnCount)
		Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
		Me.LayoutControl1.Name = "LayoutControl1"
		Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
		Me.LayoutControl1.Root = Me.LayoutControlGroup1
		Me.LayoutControl1.Size = New System.Drawing.Size(377, 383)
		Me.LayoutControl1.TabIndex = 0
		Me.LayoutControl1.Text = "LayoutControl1"
		'
		'PersonSelector1
		'
		Me.PersonSelector1.CanAdd = True
		Me.PersonSelector1.CanClear = True
		Me.PersonSelector1.EditValue = 0
		Me.PersonSelector1.Location = New System.Drawing.Point(12, 175)
		Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 28)
		Me.PersonSelector1.Name = "PersonSelector1"
		Me.PersonSelector1.ReadOnly = False
		Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.PersonSelector1.ShowBankAccountColumn = False
		Me.PersonSelector1.ShowUnitCodeColumn = False
		Me.PersonSelector1.Size = New System.Drawing.Size(260, 28)
		Me.PersonSelector1.TabIndex = 16
		Me.PersonSelector1.WithUnknown = False
		'
		'SearchLookUpEditAssetSerial
		'
		Me.SearchLookUpEditAssetSerial.Location = New System.Drawing.Point(12, 254)
		Me.SearchLookUpEditAssetSerial.Name = "SearchLookUpEditAssetSerial"
		Me.SearchLookUpEditAssetSerial.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.SearchLookUpEditAssetSerial.Properties.NullText = ")انتخاب کنید(:"
		Me.SearchLookUpEditAssetSerial.Properties.ValueMember = "Id"
		Me.SearchLookUpEditAssetSerial.Properties.View = Me.SearchLookUpEdit1View
		Me.SearchLookUpEditAssetSerial.Size = New System.Drawing.Size(260, 20)
		Me.SearchLookUpEditAssetSerial.StyleController = Me.LayoutControl1
		Me.SearchLookUpEditAssetSerial.TabIndex = 5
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
		Me.GridColumn1.Caption = "AssetId"
		Me.GridColumn1.FieldName = "AssetId"
		Me.GridColumn1.Name = "GridColumn1"
		'
		'GridColumn2
		'
		Me.GridColumn2.Caption = "شماره پلاک"
		Me.GridColumn2.FieldName = "AssetCode"
		Me.GridColumn2.Name = "GridColumn2"
		Me.GridColumn2.Visible = True
		Me.GridColumn2.VisibleIndex = 0
		'
		'GridColumn3
		'
		Me.GridColumn3.Caption = "سریال"
		Me.GridColumn3.FieldName = "SerialNumber"
		Me.GridColumn3.Name = "GridColumn3"
		Me.GridColumn3.Visible = True
		Me.GridColumn3.VisibleIndex = 1
		'
		'txtCurrentCount
		'
		Me.txtCurrentCount.Location = New System.Drawing.Point(13, 87)
		Me.txtCurrentCount.Name = "txtCurrentCount"
		Me.txtCurrentCount.Properties.ReadOnly = True
		Me.txtCurrentCount.Size = New System.Drawing.Size(258, 20)
		Me.txtCurrentCount.StyleController = Me.LayoutControl1
		Me.txtCurrentCount.TabIndex = 8
		'
		'txtAction
		'
		Me.txtAction.Location = New System.Drawing.Point(12, 117)
		Me.txtAction.Name = "txtAction"
		Me.txtAction.Properties.ReadOnly = True
		Me.txtAction.Size = New System.Drawing.Size(260, 20)
		Me.txtAction.StyleController = Me.LayoutControl1
		Me.txtAction.TabIndex = 8
		'
		'GroupSelector1
		'
		Me.GroupSelector1.EditValue = 0
		Me.GroupSelector1.Location = New System.Drawing.Point(13, 55)
		Me.GroupSelector1.Name = "GroupSelector1"
		Me.GroupSelector1.ReadOnly = True
		Me.GroupSelector1.Size = New System.Drawing.Size(258, 28)
		Me.GroupSelector1.TabIndex = 11
		'
		'btnClose
		'
		Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
		Me.btnClose.Location = New System.Drawing.Point(12, 333)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(90, 38)
		Me.btnClose.StyleController = Me.LayoutControl1
		Me.btnClose.TabIndex = 1
		Me.btnClose.Text = "خروج"
		'
		'btnSaveChanges
		'
		Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
		Me.btnSaveChanges.Location = New System.Drawing.Point(256, 333)
		Me.btnSaveChanges.Name = "btnSaveChanges"
		Me.btnSaveChanges.Size = New System.Drawing.Size(109, 38)
		Me.btnSaveChanges.StyleController = Me.LayoutControl1
		Me.btnSaveChanges.TabIndex = 10
		Me.btnSaveChanges.Text = "ذخیره اطلاعات"
		'
		'txtAssetType
		'
		Me.txtAssetType.Location = New System.Drawing.Point(13, 31)
		Me.txtAssetType.Name = "txtAssetType"
		Me.txtAssetType.Properties.ReadOnly = True
		Me.txtAssetType.Size = New System.Drawing.Size(258, 20)
		Me.txtAssetType.StyleController = Me.LayoutControl1
		Me.txtAssetType.TabIndex = 7
		'
		'chkWithSerialNumber
		'
		Me.chkWithSerialNumber.Location = New System.Drawing.Point(12, 207)
		Me.chkWithSerialNumber.Name = "chkWithSerialNumber"
		Me.chkWithSerialNumber.Properties.Caption = "با سریال"
		Me.chkWithSerialNumber.Size = New System.Drawing.Size(260, 19)
		Me.chkWithSerialNumber.StyleController = Me.LayoutControl1
		Me.chkWithSerialNumber.TabIndex = 6
		'
		'PersianDatePickerDate
		'
		Me.PersianDatePickerDate.EnterMoveNextControl = False
		Me.PersianDatePickerDate.LoadEmpty = False
		Me.PersianDatePickerDate.Location = New System.Drawing.Point(12, 141)
		Me.PersianDatePickerDate.Margin = New System.Windows.Forms.Padding(0)
		Me.PersianDatePickerDate.MaximumSize = New System.Drawing.Size(0, 30)
		Me.PersianDatePickerDate.MinimumSize = New System.Drawing.Size(118, 30)
		Me.PersianDatePickerDate.Name = "PersianDatePickerDate"
		Me.PersianDatePickerDate.ReadOnly = False
		Me.PersianDatePickerDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PersianDatePickerDate.Serial = "YOUR_PERSIANDATEPICKER_SERIAL"
		Me.PersianDatePickerDate.Size = New System.Drawing.Size(260, 30)
		Me.PersianDatePickerDate.TabIndex = 4
		'
		'spnCount
		'
		Me.spnCount.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
		Me.spnCount.Location = New System.Drawing.Point(12, 230)
		Me.spnCount.Name = "spnCount"
		Me.spnCount.Properties.Appearance.Options.UseTextOptions = True
		Me.spnCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
		Me.spnCount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.spnCount.Properties.MaxValue = New Decimal(New Integer() {10000, 0, 0, 0})
		Me.spnCount.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
		Me.spnCount.Size = New System.Drawing.Size(260, 20)
		Me.spnCount.StyleController = Me.LayoutControl1
		Me.spnCount.TabIndex = 5
		'
		'LayoutControlGroup1
		'
		Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
		Me.LayoutControlGroup1.GroupBordersVisible = False
		Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.lciCount, Me.LayoutControlItem3, Me.lciDate, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.EmptySpaceItem2, Me.LayoutControlItem2, Me.LayoutControlGroup2, Me.lciSerial, Me.lciPerson})
		Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
		Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
		Me.LayoutControlGroup1.Size = New System.Drawing.Size(377, 383)
		Me.LayoutControlGroup1.TextVisible = False
		'
		'EmptySpaceItem1
		'
		Me.EmptySpaceItem1.AllowHotTrack = False
		Me.EmptySpaceItem1.Location = New System.Drawing.Point(94, 321)
		Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
		Me.EmptySpaceItem1.Size = New System.Drawing.Size(150, 42)
		Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
		'
		'lciCount
		'
		Me.lciCount.AppearanceItemCaption.Options.UseTextOptions = True
		Me.lciCount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.lciCount.Control = Me.spnCount
		Me.lciCount.Location = New System.Drawing.Point(0, 218)
		Me.lciCount.Name = "LayoutControlItem1"
		Me.lciCount.Size = New System.Drawing.Size(357, 24)
		Me.lciCount.Text = "تعداد"
		Me.lciCount.TextSize = New System.Drawing.Size(90, 13)
		'
		'LayoutControlItem3
		'
		Me.LayoutControlItem3.Control = Me.chkWithSerialNumber
		Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 195)
		Me.LayoutControlItem3.Name = "LayoutControlItem3"
		Me.LayoutControlItem3.Size = New System.Drawing.Size(357, 23)
		Me.LayoutControlItem3.Text = "نوع واحد"
		Me.LayoutControlItem3.TextSize = New System.Drawing.Size(90, 13)
		'
		'lciDate
		'
		Me.lciDate.AppearanceItemCaption.Options.UseTextOptions = True
		Me.lciDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.lciDate.Control = Me.PersianDatePickerDate
		Me.lciDate.Location = New System.Drawing.Point(0, 129)
		Me.lciDate.Name = "lciDate"
		Me.lciDate.Size = New System.Drawing.Size(357, 34)
		Me.lciDate.Text = "تاریخ"
		Me.lciDate.TextSize = New System.Drawing.Size(90, 13)
		'
		'LayoutControlItem4
		'
		Me.LayoutControlItem4.Control = Me.btnSaveChanges
		Me.LayoutControlItem4.Location = New System.Drawing.Point(244, 321)
		Me.LayoutControlItem4.Name = "LayoutControlItem4"
		Me.LayoutControlItem4.Size = New System.Drawing.Size(113, 42)
		Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem4.TextVisible = False
		'
		'LayoutControlItem5
		'
		Me.LayoutControlItem5.Control = Me.btnClose
		Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 321)
		Me.LayoutControlItem5.Name = "LayoutControlItem5"
		Me.LayoutControlItem5.Size = New System.Drawing.Size(94, 42)
		Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem5.TextVisible = False
		'
		'EmptySpaceItem2
		'
		Me.EmptySpaceItem2.AllowHotTrack = False
		Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 266)
		Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
		Me.EmptySpaceItem2.Size = New System.Drawing.Size(357, 55)
		Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
		'
		'LayoutControlItem2
		'
		Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
		Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.LayoutControlItem2.Control = Me.txtAction
		Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 105)
		Me.LayoutControlItem2.Name = "LayoutControlItem2"
		Me.LayoutControlItem2.Size = New System.Drawing.Size(357, 24)
		Me.LayoutControlItem2.Text = "نوع عملیات"
		Me.LayoutControlItem2.TextSize = New System.Drawing.Size(90, 13)
		'
		'LayoutControlGroup2
		'
		Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcgGroup, Me.lciCurrentCount, Me.lciAssetType})
		Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
		Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
		Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
		Me.LayoutControlGroup2.Size = New System.Drawing.Size(357, 105)
		Me.LayoutControlGroup2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 5)
		Me.LayoutControlGroup2.Text = "اطلاعات واحد دارایی"
		'
		'lcgGroup
		'
		Me.lcgGroup.AppearanceItemCaption.Options.UseTextOptions = True
		Me.lcgGroup.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.lcgGroup.Control = Me.GroupSelector1
		Me.lcgGroup.Location = New System.Drawing.Point(0, 24)
		Me.lcgGroup.Name = "lcgGroup"
		Me.lcgGroup.Size = New System.Drawing.Size(355, 32)
		Me.lcgGroup.Text = "گروه"
		Me.lcgGroup.TextSize = New System.Drawing.Size(90, 13)
		'
		'lciCurrentCount
		'
		Me.lciCurrentCount.AppearanceItemCaption.Options.UseTextOptions = True
		Me.lciCurrentCount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.lciCurrentCount.Control = Me.txtCurrentCount
		Me.lciCurrentCount.Location = New System.Drawing.Point(0, 56)
		Me.lciCurrentCount.Name = "lciCurrentCount"
		Me.lciCurrentCount.Size = New System.Drawing.Size(355, 24)
		Me.lciCurrentCount.Text = "تعداد موجودی"
		Me.lciCurrentCount.TextSize = New System.Drawing.Size(90, 13)
		'
		'lciAssetType
		'
		Me.lciAssetType.AppearanceItemCaption.Options.UseTextOptions = True
		Me.lciAssetType.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.lciAssetType.Control = Me.txtAssetType
		Me.lciAssetType.Location = New System.Drawing.Point(0, 0)
		Me.lciAssetType.Name = "lciAssetType"
		Me.lciAssetType.Size = New System.Drawing.Size(355, 24)
		Me.lciAssetType.Text = "نوع دارایی"
		Me.lciAssetType.TextSize = New System.Drawing.Size(90, 13)
		'
		'lciSerial
		'
		Me.lciSerial.Control = Me.SearchLookUpEditAssetSerial
		Me.lciSerial.Location = New System.Drawing.Point(0, 242)
		Me.lciSerial.Name = "LayoutControlItem1"
		Me.lciSerial.Size = New System.Drawing.Size(357, 24)
		Me.lciSerial.Text = "شماره پلاک"
		Me.lciSerial.TextSize = New System.Drawing.Size(90, 13)
		Me.lciSerial.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
		'
		'lciPerson
		'
		Me.lciPerson.AppearanceItemCaption.Options.UseTextOptions = True
		Me.lciPerson.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.lciPerson.Control = Me.PersonSelector1
		Me.lciPerson.Location = New System.Drawing.Point(0, 163)
		Me.lciPerson.Name = "lciPerson"
		Me.lciPerson.Size = New System.Drawing.Size(357, 32)
		Me.lciPerson.Text = "مسئولیت واحد"
		Me.lciPerson.TextSize = New System.Drawing.Size(90, 13)
		'
		'optAssetsChanges
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.ClientSize = New System.Drawing.Size(377, 383)
		Me.Controls.Add(Me.LayoutControl1)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "optAssetsChanges"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.ShowIcon = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "ثبت عملیات دارایی"
		CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.LayoutControl1.ResumeLayout(False)
		CType(Me.SearchLookUpEditAssetSerial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtCurrentCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAction.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtAssetType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkWithSerialNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.spnCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lciCount, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lciDate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lcgGroup, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lciCurrentCount, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lciAssetType, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lciSerial, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lciPerson, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
	Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
	Friend WithEvents spnCount As DevExpress.XtraEditors.SpinEdit
	Friend WithEvents lciCount As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents lciDate As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents chkWithSerialNumber As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents txtAssetType As DevExpress.XtraEditors.TextEdit
	Friend WithEvents lciAssetType As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
	Private WithEvents PersianDatePickerDate As PersianDatePicker.PersianDatePicker
	Friend WithEvents GroupSelector1 As Zenrerix.GroupSelector
	Friend WithEvents lcgGroup As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents txtAction As DevExpress.XtraEditors.TextEdit
	Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents txtCurrentCount As DevExpress.XtraEditors.TextEdit
	Friend WithEvents lciCurrentCount As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents SearchLookUpEditAssetSerial As DevExpress.XtraEditors.SearchLookUpEdit
	Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
	Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents lciSerial As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersonSelector1 As PersonSelector
    Friend WithEvents lciPerson As DevExpress.XtraLayout.LayoutControlItem
End Class
