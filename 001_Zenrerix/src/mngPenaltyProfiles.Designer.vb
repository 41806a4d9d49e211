<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngPenaltyProfiles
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngPenaltyProfiles))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnRelate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes = New DevExpress.XtraEditors.ListBoxControl()
        Me.MemoEditPenaltyProfileDetails = New DevExpress.XtraEditors.MemoEdit()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.grdPenaltyProfiles = New DevExpress.XtraGrid.GridControl()
        Me.grdviewPenaltyProfiles = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsConfirmBeforeInsert = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsSendSMS = New DevExpress.XtraEditors.ToggleSwitch()
        Me.btnSaveSettings = New DevExpress.XtraEditors.SimpleButton()
        Me.txtRoundAmount = New DevExpress.XtraEditors.TextEdit()
        Me.chkUseRounding = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbPenaltyRecordingTimeTypeID = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRoundAmount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciSendSMS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEditPenaltyProfileDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPenaltyProfiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewPenaltyProfiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.tsConfirmBeforeInsert.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsSendSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRoundAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseRounding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPenaltyRecordingTimeTypeID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRoundAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.btnRelate)
        Me.LayoutControl1.Controls.Add(Me.btnAdd)
        Me.LayoutControl1.Controls.Add(Me.ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes)
        Me.LayoutControl1.Controls.Add(Me.MemoEditPenaltyProfileDetails)
        Me.LayoutControl1.Controls.Add(Me.btnEdit)
        Me.LayoutControl1.Controls.Add(Me.grdPenaltyProfiles)
        Me.LayoutControl1.Controls.Add(Me.btnDelete)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(837, 501)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnRelate
        '
        Me.btnRelate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRelate.Image = CType(resources.GetObject("btnRelate.Image"), System.Drawing.Image)
        Me.btnRelate.Location = New System.Drawing.Point(12, 409)
        Me.btnRelate.Name = "btnRelate"
        Me.btnRelate.Size = New System.Drawing.Size(404, 38)
        Me.btnRelate.StyleController = Me.LayoutControl1
        Me.btnRelate.TabIndex = 97
        Me.btnRelate.Text = "مشخص کردن نسبت به سرفصل ها و گروههای  کاربران"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.Location = New System.Drawing.Point(748, 451)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(77, 38)
        Me.btnAdd.StyleController = Me.LayoutControl1
        Me.btnAdd.TabIndex = 96
        Me.btnAdd.Text = "جدید"
        '
        'ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes
        '
        Me.ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes.Location = New System.Drawing.Point(12, 261)
        Me.ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes.Name = "ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes"
        Me.ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes.Size = New System.Drawing.Size(404, 144)
        Me.ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes.StyleController = Me.LayoutControl1
        Me.ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes.TabIndex = 97
        '
        'MemoEditPenaltyProfileDetails
        '
        Me.MemoEditPenaltyProfileDetails.Location = New System.Drawing.Point(12, 28)
        Me.MemoEditPenaltyProfileDetails.Name = "MemoEditPenaltyProfileDetails"
        Me.MemoEditPenaltyProfileDetails.Size = New System.Drawing.Size(404, 213)
        Me.MemoEditPenaltyProfileDetails.StyleController = Me.LayoutControl1
        Me.MemoEditPenaltyProfileDetails.TabIndex = 96
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.Location = New System.Drawing.Point(636, 451)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(108, 38)
        Me.btnEdit.StyleController = Me.LayoutControl1
        Me.btnEdit.TabIndex = 95
        Me.btnEdit.Text = "ویرایش"
        '
        'grdPenaltyProfiles
        '
        Me.grdPenaltyProfiles.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.Append.Hint = "جدید"
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو تغییرات"
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.EndEdit.Hint = "اعمال"
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.First.Hint = "ابتدا"
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.Last.Hint = "انتها"
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.Next.Hint = "بعد"
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعد"
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.Prev.Hint = "قبل"
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبل"
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdPenaltyProfiles.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdPenaltyProfiles.EmbeddedNavigator.TextStringFormat = " {0} از {1}"
        Me.grdPenaltyProfiles.Location = New System.Drawing.Point(420, 12)
        Me.grdPenaltyProfiles.MainView = Me.grdviewPenaltyProfiles
        Me.grdPenaltyProfiles.Name = "grdPenaltyProfiles"
        Me.grdPenaltyProfiles.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1, Me.RepositoryItemMemoExEdit1})
        Me.grdPenaltyProfiles.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdPenaltyProfiles.Size = New System.Drawing.Size(405, 435)
        Me.grdPenaltyProfiles.TabIndex = 1
        Me.grdPenaltyProfiles.UseEmbeddedNavigator = True
        Me.grdPenaltyProfiles.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewPenaltyProfiles})
        '
        'grdviewPenaltyProfiles
        '
        Me.grdviewPenaltyProfiles.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colTitle, Me.colDescription})
        Me.grdviewPenaltyProfiles.GridControl = Me.grdPenaltyProfiles
        Me.grdviewPenaltyProfiles.Name = "grdviewPenaltyProfiles"
        Me.grdviewPenaltyProfiles.OptionsFind.AlwaysVisible = True
        Me.grdviewPenaltyProfiles.OptionsFind.FindNullPrompt = "جستجو..."
        Me.grdviewPenaltyProfiles.OptionsFind.ShowCloseButton = False
        Me.grdviewPenaltyProfiles.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewPenaltyProfiles.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewPenaltyProfiles.OptionsView.ShowGroupPanel = False
        '
        'colId
        '
        Me.colId.Caption = "شناسه"
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.AllowEdit = False
        Me.colId.OptionsColumn.AllowFocus = False
        Me.colId.OptionsColumn.ReadOnly = True
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        '
        'colTitle
        '
        Me.colTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.colTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTitle.Caption = "عنوان"
        Me.colTitle.FieldName = "Title"
        Me.colTitle.Name = "colTitle"
        Me.colTitle.OptionsColumn.AllowEdit = False
        Me.colTitle.OptionsColumn.AllowFocus = False
        Me.colTitle.OptionsColumn.ReadOnly = True
        Me.colTitle.Visible = True
        Me.colTitle.VisibleIndex = 1
        Me.colTitle.Width = 124
        '
        'colDescription
        '
        Me.colDescription.AppearanceCell.Options.UseTextOptions = True
        Me.colDescription.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDescription.AppearanceHeader.Options.UseTextOptions = True
        Me.colDescription.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDescription.Caption = "توضیحات"
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.OptionsColumn.AllowFocus = False
        Me.colDescription.OptionsColumn.ReadOnly = True
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 2
        Me.colDescription.Width = 309
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AppearanceDropDown.Options.UseTextOptions = True
        Me.RepositoryItemMemoExEdit1.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Location = New System.Drawing.Point(555, 451)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(77, 38)
        Me.btnDelete.StyleController = Me.LayoutControl1
        Me.btnDelete.TabIndex = 23
        Me.btnDelete.Text = "حذف"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 451)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(94, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 24
        Me.btnClose.Text = "بستن"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem13})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(837, 501)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnClose
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 439)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(98, 42)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnDelete
        Me.LayoutControlItem2.Location = New System.Drawing.Point(543, 439)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(81, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.grdPenaltyProfiles
        Me.LayoutControlItem3.Location = New System.Drawing.Point(408, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(409, 439)
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnEdit
        Me.LayoutControlItem5.Location = New System.Drawing.Point(624, 439)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(97, 26)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(112, 42)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.MemoEditPenaltyProfileDetails
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(408, 233)
        Me.LayoutControlItem6.Text = "جزئیات سرفصل"
        Me.LayoutControlItem6.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(200, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 233)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(408, 164)
        Me.LayoutControlItem7.Text = "سرفصل های اختصاص داده شده به این سرفصل جریمه"
        Me.LayoutControlItem7.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(200, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnAdd
        Me.LayoutControlItem8.Location = New System.Drawing.Point(736, 439)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(81, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnRelate
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 397)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(408, 42)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(319, 176)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me.DockPanel1
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 94
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("B Titr", 12.0!)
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
        Me.LabelControl1.Text = "تنظیمات با موفقیت ذخیره شد"
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("22dacf2f-4f85-4195-9769-a89bd3cdee92")
        Me.DockPanel1.Image = CType(resources.GetObject("DockPanel1.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockAsTabbedDocument = False
        Me.DockPanel1.Options.AllowDockBottom = False
        Me.DockPanel1.Options.AllowDockFill = False
        Me.DockPanel1.Options.AllowDockLeft = False
        Me.DockPanel1.Options.AllowDockTop = False
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.FloatOnDblClick = False
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.Options.ShowMaximizeButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(321, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(321, 501)
        Me.DockPanel1.Text = "تنظیمات"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(312, 474)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.tsConfirmBeforeInsert)
        Me.LayoutControl2.Controls.Add(Me.tsSendSMS)
        Me.LayoutControl2.Controls.Add(Me.btnSaveSettings)
        Me.LayoutControl2.Controls.Add(Me.txtRoundAmount)
        Me.LayoutControl2.Controls.Add(Me.chkUseRounding)
        Me.LayoutControl2.Controls.Add(Me.cmbPenaltyRecordingTimeTypeID)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1045, 253, 450, 400)
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(312, 474)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'tsConfirmBeforeInsert
        '
        Me.tsConfirmBeforeInsert.Enabled = False
        Me.tsConfirmBeforeInsert.Location = New System.Drawing.Point(4, 147)
        Me.tsConfirmBeforeInsert.Name = "tsConfirmBeforeInsert"
        Me.tsConfirmBeforeInsert.Properties.OffText = "خیر"
        Me.tsConfirmBeforeInsert.Properties.OnText = "بلی"
        Me.tsConfirmBeforeInsert.Size = New System.Drawing.Size(137, 24)
        Me.tsConfirmBeforeInsert.StyleController = Me.LayoutControl2
        Me.tsConfirmBeforeInsert.TabIndex = 103
        '
        'tsSendSMS
        '
        Me.tsSendSMS.Enabled = False
        Me.tsSendSMS.Location = New System.Drawing.Point(4, 175)
        Me.tsSendSMS.Name = "tsSendSMS"
        Me.tsSendSMS.Properties.OffText = "خیر"
        Me.tsSendSMS.Properties.OnText = "بلی"
        Me.tsSendSMS.Size = New System.Drawing.Size(137, 24)
        Me.tsSendSMS.StyleController = Me.LayoutControl2
        Me.tsSendSMS.TabIndex = 102
        '
        'btnSaveSettings
        '
        Me.btnSaveSettings.Enabled = False
        Me.btnSaveSettings.Image = CType(resources.GetObject("btnSaveSettings.Image"), System.Drawing.Image)
        Me.btnSaveSettings.Location = New System.Drawing.Point(4, 105)
        Me.btnSaveSettings.Name = "btnSaveSettings"
        Me.btnSaveSettings.Size = New System.Drawing.Size(304, 38)
        Me.btnSaveSettings.StyleController = Me.LayoutControl2
        Me.btnSaveSettings.TabIndex = 101
        Me.btnSaveSettings.Text = "ذخیره تنظیمات"
        '
        'txtRoundAmount
        '
        Me.txtRoundAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRoundAmount.EditValue = "1000"
        Me.txtRoundAmount.Location = New System.Drawing.Point(100, 73)
        Me.txtRoundAmount.Name = "txtRoundAmount"
        Me.txtRoundAmount.Properties.Appearance.Font = New System.Drawing.Font("B Titr", 9.75!)
        Me.txtRoundAmount.Properties.Appearance.Options.UseFont = True
        Me.txtRoundAmount.Properties.DisplayFormat.FormatString = "n0"
        Me.txtRoundAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtRoundAmount.Properties.Mask.EditMask = "n0"
        Me.txtRoundAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtRoundAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtRoundAmount.Size = New System.Drawing.Size(174, 28)
        Me.txtRoundAmount.StyleController = Me.LayoutControl2
        Me.txtRoundAmount.TabIndex = 96
        '
        'chkUseRounding
        '
        Me.chkUseRounding.Location = New System.Drawing.Point(4, 44)
        Me.chkUseRounding.Name = "chkUseRounding"
        Me.chkUseRounding.Properties.Appearance.Font = New System.Drawing.Font("B Titr", 9.75!)
        Me.chkUseRounding.Properties.Appearance.Options.UseFont = True
        Me.chkUseRounding.Properties.Caption = "استفاده از گــرد کــردن عدد کسر:"
        Me.chkUseRounding.Size = New System.Drawing.Size(304, 25)
        Me.chkUseRounding.StyleController = Me.LayoutControl2
        Me.chkUseRounding.TabIndex = 96
        '
        'cmbPenaltyRecordingTimeTypeID
        '
        Me.cmbPenaltyRecordingTimeTypeID.EditValue = CType(4, Byte)
        Me.cmbPenaltyRecordingTimeTypeID.Location = New System.Drawing.Point(4, 20)
        Me.cmbPenaltyRecordingTimeTypeID.Name = "cmbPenaltyRecordingTimeTypeID"
        Me.cmbPenaltyRecordingTimeTypeID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPenaltyRecordingTimeTypeID.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("کسر جریمه به محض  اعمال", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("کسر جریمه موقع ثبت حقوق", CType(4, Byte), -1)})
        Me.cmbPenaltyRecordingTimeTypeID.Size = New System.Drawing.Size(304, 20)
        Me.cmbPenaltyRecordingTimeTypeID.StyleController = Me.LayoutControl2
        Me.cmbPenaltyRecordingTimeTypeID.TabIndex = 100
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem10, Me.lciRoundAmount, Me.SimpleLabelItem1, Me.LayoutControlItem12, Me.EmptySpaceItem2, Me.lciSendSMS, Me.LayoutControlItem11})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Main"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(312, 474)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.cmbPenaltyRecordingTimeTypeID
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(308, 40)
        Me.LayoutControlItem4.Text = "زمان کسر جریمه :"
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(164, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.chkUseRounding
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 40)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(308, 29)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'lciRoundAmount
        '
        Me.lciRoundAmount.Control = Me.txtRoundAmount
        Me.lciRoundAmount.Enabled = False
        Me.lciRoundAmount.Location = New System.Drawing.Point(96, 69)
        Me.lciRoundAmount.Name = "lciRoundAmount"
        Me.lciRoundAmount.Size = New System.Drawing.Size(212, 32)
        Me.lciRoundAmount.Text = "نوع گرد کردن :"
        Me.lciRoundAmount.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciRoundAmount.TextSize = New System.Drawing.Size(29, 13)
        Me.lciRoundAmount.TextToControlDistance = 5
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(0, 69)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(96, 32)
        Me.SimpleLabelItem1.Text = "نوع گرد کردن :"
        Me.SimpleLabelItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(17, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnSaveSettings
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 101)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(308, 42)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 199)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(308, 271)
        Me.EmptySpaceItem2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciSendSMS
        '
        Me.lciSendSMS.Control = Me.tsSendSMS
        Me.lciSendSMS.Location = New System.Drawing.Point(0, 171)
        Me.lciSendSMS.Name = "lciSendSMS"
        Me.lciSendSMS.Size = New System.Drawing.Size(308, 28)
        Me.lciSendSMS.Text = "ارسال اس ام اس جریمه :"
        Me.lciSendSMS.TextSize = New System.Drawing.Size(164, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.tsConfirmBeforeInsert
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 143)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(308, 28)
        Me.LayoutControlItem11.Text = "تأیید پیش از کسر جریمه :"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(164, 13)
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.BottomToTop
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(837, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 501)
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("B Titr", 12.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(110, 451)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(441, 26)
        Me.LabelControl2.StyleController = Me.LayoutControl1
        Me.LabelControl2.TabIndex = 98
        Me.LabelControl2.Text = "با کلیک کردن بر روی هر کدام از سرفصل های جریمه، عملیات تغییر در مشخصات برای همان " &
    "سرفصل انتخاب شده فعالسازی خواهد شد"
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.LabelControl2
        Me.LayoutControlItem13.Location = New System.Drawing.Point(98, 439)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(445, 42)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'mngPenaltyProfiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(875, 501)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Name = "mngPenaltyProfiles"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "سرفصل های جریمه ثابت"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEditPenaltyProfileDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPenaltyProfiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewPenaltyProfiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tsConfirmBeforeInsert.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsSendSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRoundAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseRounding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPenaltyRecordingTimeTypeID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRoundAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grdPenaltyProfiles As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewPenaltyProfiles As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoEditPenaltyProfileDetails As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnRelate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents cmbPenaltyRecordingTimeTypeID As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents chkUseRounding As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtRoundAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciRoundAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleLabelItem1 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents btnSaveSettings As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents tsSendSMS As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciSendSMS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsConfirmBeforeInsert As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
End Class
