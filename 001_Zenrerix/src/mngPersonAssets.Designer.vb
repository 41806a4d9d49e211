<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngPersonAssets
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngPersonAssets))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.chkAutoSaveChanges = New DevExpress.XtraEditors.CheckEdit()
        Me.txtPersonName = New DevExpress.XtraEditors.TextEdit()
        Me.SearchLookUpEditPersonUnits = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.RepositoryItemImageComboBoxGroup = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colActive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.grdAsset = New DevExpress.XtraGrid.GridControl()
        Me.grdviewAssets = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAssetTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxOwnerAssetTypes = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colAssetNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetPersonUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciPersonUnits = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPersonName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.chkAutoSaveChanges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPersonName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEditPersonUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAsset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxOwnerAssetTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPersonUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPersonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.chkAutoSaveChanges)
        Me.LayoutControl1.Controls.Add(Me.txtPersonName)
        Me.LayoutControl1.Controls.Add(Me.SearchLookUpEditPersonUnits)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.grdAsset)
        Me.LayoutControl1.Controls.Add(Me.btnSaveChanges)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(847, 430)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'chkAutoSaveChanges
        '
        Me.chkAutoSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAutoSaveChanges.EditValue = True
        Me.chkAutoSaveChanges.Location = New System.Drawing.Point(592, 380)
        Me.chkAutoSaveChanges.Name = "chkAutoSaveChanges"
        Me.chkAutoSaveChanges.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAutoSaveChanges.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAutoSaveChanges.Properties.Caption = "ذخیره خودکار تغییرات"
        Me.chkAutoSaveChanges.Size = New System.Drawing.Size(141, 19)
        Me.chkAutoSaveChanges.StyleController = Me.LayoutControl1
        Me.chkAutoSaveChanges.TabIndex = 3
        '
        'txtPersonName
        '
        Me.txtPersonName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPersonName.EditValue = ""
        Me.txtPersonName.EnterMoveNextControl = True
        Me.txtPersonName.Location = New System.Drawing.Point(552, 12)
        Me.txtPersonName.Name = "txtPersonName"
        Me.txtPersonName.Properties.ReadOnly = True
        Me.txtPersonName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPersonName.Size = New System.Drawing.Size(231, 20)
        Me.txtPersonName.StyleController = Me.LayoutControl1
        Me.txtPersonName.TabIndex = 34
        '
        'SearchLookUpEditPersonUnits
        '
        Me.SearchLookUpEditPersonUnits.Location = New System.Drawing.Point(12, 12)
        Me.SearchLookUpEditPersonUnits.Name = "SearchLookUpEditPersonUnits"
        Me.SearchLookUpEditPersonUnits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchLookUpEditPersonUnits.Properties.DisplayMember = "PersonUnitName"
        Me.SearchLookUpEditPersonUnits.Properties.NullText = "[ ]"
        Me.SearchLookUpEditPersonUnits.Properties.PopupFormMinSize = New System.Drawing.Size(530, 0)
        Me.SearchLookUpEditPersonUnits.Properties.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxGroup, Me.RepositoryItemCheckEdit1})
        Me.SearchLookUpEditPersonUnits.Properties.ShowClearButton = False
        Me.SearchLookUpEditPersonUnits.Properties.ValueMember = "Id"
        Me.SearchLookUpEditPersonUnits.Properties.View = Me.GridView1
        Me.SearchLookUpEditPersonUnits.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SearchLookUpEditPersonUnits.Size = New System.Drawing.Size(440, 20)
        Me.SearchLookUpEditPersonUnits.StyleController = Me.LayoutControl1
        Me.SearchLookUpEditPersonUnits.TabIndex = 83
        '
        'RepositoryItemImageComboBoxGroup
        '
        Me.RepositoryItemImageComboBoxGroup.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroup.Name = "RepositoryItemImageComboBoxGroup"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colGroupId, Me.colUnitId, Me.colActive})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        '
        'colGroupId
        '
        Me.colGroupId.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupId.Caption = "گروه"
        Me.colGroupId.ColumnEdit = Me.RepositoryItemImageComboBoxGroup
        Me.colGroupId.FieldName = "UnitGroupId"
        Me.colGroupId.MinWidth = 200
        Me.colGroupId.Name = "colGroupId"
        Me.colGroupId.Visible = True
        Me.colGroupId.VisibleIndex = 0
        Me.colGroupId.Width = 200
        '
        'colUnitId
        '
        Me.colUnitId.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitId.Caption = "نام واحد"
        Me.colUnitId.FieldName = "PersonUnitName"
        Me.colUnitId.MinWidth = 100
        Me.colUnitId.Name = "colUnitId"
        Me.colUnitId.Visible = True
        Me.colUnitId.VisibleIndex = 1
        Me.colUnitId.Width = 100
        '
        'colActive
        '
        Me.colActive.Caption = "غیرفعال"
        Me.colActive.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colActive.FieldName = "IsDisable"
        Me.colActive.MinWidth = 100
        Me.colActive.Name = "colActive"
        Me.colActive.Visible = True
        Me.colActive.VisibleIndex = 2
        Me.colActive.Width = 100
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 380)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(81, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "&بستن"
        '
        'grdAsset
        '
        Me.grdAsset.EmbeddedNavigator.Buttons.Append.Hint = "افزودن"
        Me.grdAsset.EmbeddedNavigator.Buttons.CancelEdit.Hint = "انصراف"
        Me.grdAsset.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdAsset.EmbeddedNavigator.Buttons.EndEdit.Hint = "ثبت"
        Me.grdAsset.EmbeddedNavigator.Buttons.First.Hint = "اولی"
        Me.grdAsset.EmbeddedNavigator.Buttons.Last.Hint = "آخری"
        Me.grdAsset.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdAsset.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.grdAsset.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdAsset.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.grdAsset.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdAsset.EmbeddedNavigator.TextStringFormat = "شماره {0} از {1}"
        Me.grdAsset.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdAsset.Location = New System.Drawing.Point(12, 36)
        Me.grdAsset.MainView = Me.grdviewAssets
        Me.grdAsset.Name = "grdAsset"
        Me.grdAsset.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxOwnerAssetTypes})
        Me.grdAsset.Size = New System.Drawing.Size(823, 326)
        Me.grdAsset.TabIndex = 3
        Me.grdAsset.UseEmbeddedNavigator = True
        Me.grdAsset.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewAssets})
        '
        'grdviewAssets
        '
        Me.grdviewAssets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAssetTypeID, Me.colAssetNumber, Me.colAssetComment, Me.colAssetID, Me.colAssetPersonUnitID})
        Me.grdviewAssets.GridControl = Me.grdAsset
        Me.grdviewAssets.Name = "grdviewAssets"
        Me.grdviewAssets.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewAssets.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewAssets.OptionsView.ShowGroupPanel = False
        '
        'colAssetTypeID
        '
        Me.colAssetTypeID.AppearanceHeader.Options.UseTextOptions = True
        Me.colAssetTypeID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAssetTypeID.Caption = "نوع دارایی"
        Me.colAssetTypeID.ColumnEdit = Me.RepositoryItemImageComboBoxOwnerAssetTypes
        Me.colAssetTypeID.FieldName = "AssetTypeId"
        Me.colAssetTypeID.Name = "colAssetTypeID"
        Me.colAssetTypeID.Visible = True
        Me.colAssetTypeID.VisibleIndex = 0
        '
        'RepositoryItemImageComboBoxOwnerAssetTypes
        '
        Me.RepositoryItemImageComboBoxOwnerAssetTypes.AutoHeight = False
        Me.RepositoryItemImageComboBoxOwnerAssetTypes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxOwnerAssetTypes.Name = "RepositoryItemImageComboBoxOwnerAssetTypes"
        '
        'colAssetNumber
        '
        Me.colAssetNumber.AppearanceHeader.Options.UseTextOptions = True
        Me.colAssetNumber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAssetNumber.Caption = "شماره دارایی"
        Me.colAssetNumber.FieldName = "Number"
        Me.colAssetNumber.Name = "colAssetNumber"
        Me.colAssetNumber.Visible = True
        Me.colAssetNumber.VisibleIndex = 1
        '
        'colAssetComment
        '
        Me.colAssetComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colAssetComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAssetComment.Caption = "توضیحات"
        Me.colAssetComment.FieldName = "Comment"
        Me.colAssetComment.Name = "colAssetComment"
        Me.colAssetComment.Visible = True
        Me.colAssetComment.VisibleIndex = 2
        '
        'colAssetID
        '
        Me.colAssetID.FieldName = "Id"
        Me.colAssetID.Name = "colAssetID"
        '
        'colAssetPersonUnitID
        '
        Me.colAssetPersonUnitID.FieldName = "PersonUnitID"
        Me.colAssetPersonUnitID.Name = "colAssetPersonUnitID"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(737, 380)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(98, 38)
        Me.btnSaveChanges.StyleController = Me.LayoutControl1
        Me.btnSaveChanges.TabIndex = 4
        Me.btnSaveChanges.Text = "&ثبت"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.EmptySpaceItem1, Me.LayoutControlItem3, Me.LayoutControlItem1, Me.EmptySpaceItem2, Me.lciPersonUnits, Me.lciPersonName, Me.LayoutControlItem4})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(847, 430)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.grdAsset
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(827, 330)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 354)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 14)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(10, 14)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(827, 14)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnClose
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 368)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnSaveChanges
        Me.LayoutControlItem1.Location = New System.Drawing.Point(725, 368)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(102, 42)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(85, 368)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(495, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciPersonUnits
        '
        Me.lciPersonUnits.Control = Me.SearchLookUpEditPersonUnits
        Me.lciPersonUnits.Location = New System.Drawing.Point(0, 0)
        Me.lciPersonUnits.Name = "lci_PersonUnits"
        Me.lciPersonUnits.Size = New System.Drawing.Size(540, 24)
        Me.lciPersonUnits.Text = "واحد مالکین:"
        Me.lciPersonUnits.TextSize = New System.Drawing.Size(93, 13)
        '
        'lciPersonName
        '
        Me.lciPersonName.Control = Me.txtPersonName
        Me.lciPersonName.Location = New System.Drawing.Point(540, 0)
        Me.lciPersonName.Name = "lciPersonName"
        Me.lciPersonName.Size = New System.Drawing.Size(287, 24)
        Me.lciPersonName.Text = "نام مالک"
        Me.lciPersonName.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciPersonName.TextSize = New System.Drawing.Size(47, 13)
        Me.lciPersonName.TextToControlDistance = 5
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.chkAutoSaveChanges
        Me.LayoutControlItem4.Location = New System.Drawing.Point(580, 368)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(145, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(278, 195)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 95
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("B Koodak", 12.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(291, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "اطلاعات با موفقیت ذخیره شد"
        '
        'mngPersonAssets
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(847, 430)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MinimizeBox = False
        Me.Name = "mngPersonAssets"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مدیریت دارایی های واحد های مسکونی"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.chkAutoSaveChanges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPersonName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEditPersonUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAsset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxOwnerAssetTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPersonUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPersonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents grdAsset As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewAssets As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAssetTypeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxOwnerAssetTypes As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colAssetNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetPersonUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SearchLookUpEditPersonUnits As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colActive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lciPersonUnits As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtPersonName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciPersonName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkAutoSaveChanges As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemImageComboBoxGroup As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl

End Class
