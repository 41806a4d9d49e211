<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngVirtualAccounts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngVirtualAccounts))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnRelateCostTypesAndKinds = New DevExpress.XtraEditors.SimpleButton()
        Me.ListBoxControlVirtualAccountRelatedCostKindsAndTypes = New DevExpress.XtraEditors.ListBoxControl()
        Me.btnRelateDuesTypesAndKinds = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.ListBoxControlVirtualAccountRelatedDuesKindsAndTypes = New DevExpress.XtraEditors.ListBoxControl()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.grdVirtualAccounts = New DevExpress.XtraGrid.GridControl()
        Me.grdviewVirtualAccounts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInitialAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdActive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ListBoxControlVirtualAccountRelatedCostKindsAndTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListBoxControlVirtualAccountRelatedDuesKindsAndTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdVirtualAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewVirtualAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnRelateCostTypesAndKinds)
        Me.LayoutControl1.Controls.Add(Me.ListBoxControlVirtualAccountRelatedCostKindsAndTypes)
        Me.LayoutControl1.Controls.Add(Me.btnRelateDuesTypesAndKinds)
        Me.LayoutControl1.Controls.Add(Me.btnAdd)
        Me.LayoutControl1.Controls.Add(Me.ListBoxControlVirtualAccountRelatedDuesKindsAndTypes)
        Me.LayoutControl1.Controls.Add(Me.btnEdit)
        Me.LayoutControl1.Controls.Add(Me.grdVirtualAccounts)
        Me.LayoutControl1.Controls.Add(Me.btnDelete)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(875, 532)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnRelateCostTypesAndKinds
        '
        Me.btnRelateCostTypesAndKinds.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRelateCostTypesAndKinds.Image = CType(resources.GetObject("btnRelateCostTypesAndKinds.Image"), System.Drawing.Image)
        Me.btnRelateCostTypesAndKinds.Location = New System.Drawing.Point(12, 440)
        Me.btnRelateCostTypesAndKinds.Name = "btnRelateCostTypesAndKinds"
        Me.btnRelateCostTypesAndKinds.Size = New System.Drawing.Size(423, 38)
        Me.btnRelateCostTypesAndKinds.StyleController = Me.LayoutControl1
        Me.btnRelateCostTypesAndKinds.TabIndex = 98
        Me.btnRelateCostTypesAndKinds.Text = "بستن و اتصال گروه های هزینه"
        '
        'ListBoxControlVirtualAccountRelatedCostKindsAndTypes
        '
        Me.ListBoxControlVirtualAccountRelatedCostKindsAndTypes.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBoxControlVirtualAccountRelatedCostKindsAndTypes.Location = New System.Drawing.Point(12, 280)
        Me.ListBoxControlVirtualAccountRelatedCostKindsAndTypes.Name = "ListBoxControlVirtualAccountRelatedCostKindsAndTypes"
        Me.ListBoxControlVirtualAccountRelatedCostKindsAndTypes.Size = New System.Drawing.Size(423, 156)
        Me.ListBoxControlVirtualAccountRelatedCostKindsAndTypes.StyleController = Me.LayoutControl1
        Me.ListBoxControlVirtualAccountRelatedCostKindsAndTypes.TabIndex = 98
        '
        'btnRelateDuesTypesAndKinds
        '
        Me.btnRelateDuesTypesAndKinds.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRelateDuesTypesAndKinds.Image = CType(resources.GetObject("btnRelateDuesTypesAndKinds.Image"), System.Drawing.Image)
        Me.btnRelateDuesTypesAndKinds.Location = New System.Drawing.Point(12, 222)
        Me.btnRelateDuesTypesAndKinds.Name = "btnRelateDuesTypesAndKinds"
        Me.btnRelateDuesTypesAndKinds.Size = New System.Drawing.Size(423, 38)
        Me.btnRelateDuesTypesAndKinds.StyleController = Me.LayoutControl1
        Me.btnRelateDuesTypesAndKinds.TabIndex = 97
        Me.btnRelateDuesTypesAndKinds.Text = "بستن و اتصال گروه های دریافتی"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.Location = New System.Drawing.Point(782, 482)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(81, 38)
        Me.btnAdd.StyleController = Me.LayoutControl1
        Me.btnAdd.TabIndex = 96
        Me.btnAdd.Text = "افزودن"
        '
        'ListBoxControlVirtualAccountRelatedDuesKindsAndTypes
        '
        Me.ListBoxControlVirtualAccountRelatedDuesKindsAndTypes.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBoxControlVirtualAccountRelatedDuesKindsAndTypes.Location = New System.Drawing.Point(12, 28)
        Me.ListBoxControlVirtualAccountRelatedDuesKindsAndTypes.Name = "ListBoxControlVirtualAccountRelatedDuesKindsAndTypes"
        Me.ListBoxControlVirtualAccountRelatedDuesKindsAndTypes.Size = New System.Drawing.Size(423, 190)
        Me.ListBoxControlVirtualAccountRelatedDuesKindsAndTypes.StyleController = Me.LayoutControl1
        Me.ListBoxControlVirtualAccountRelatedDuesKindsAndTypes.TabIndex = 97
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.Location = New System.Drawing.Point(665, 482)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(113, 38)
        Me.btnEdit.StyleController = Me.LayoutControl1
        Me.btnEdit.TabIndex = 95
        Me.btnEdit.Text = "ویرایش"
        '
        'grdVirtualAccounts
        '
        Me.grdVirtualAccounts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.Append.Hint = "افزودن"
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.CancelEdit.Hint = "انصراف"
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.EndEdit.Hint = "اتمام ویرایش"
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.First.Hint = "برگه اول"
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.Last.Hint = "برگه آخر"
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.Next.Hint = "برگه بعدی"
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.Prev.Hint = "برگه قبلی"
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdVirtualAccounts.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdVirtualAccounts.EmbeddedNavigator.TextStringFormat = "برگه {0} از {1}"
        Me.grdVirtualAccounts.Location = New System.Drawing.Point(439, 12)
        Me.grdVirtualAccounts.MainView = Me.grdviewVirtualAccounts
        Me.grdVirtualAccounts.Name = "grdVirtualAccounts"
        Me.grdVirtualAccounts.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grdVirtualAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdVirtualAccounts.Size = New System.Drawing.Size(424, 466)
        Me.grdVirtualAccounts.TabIndex = 1
        Me.grdVirtualAccounts.UseEmbeddedNavigator = True
        Me.grdVirtualAccounts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewVirtualAccounts})
        '
        'grdviewVirtualAccounts
        '
        Me.grdviewVirtualAccounts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colTitle, Me.colDescription, Me.colInitialAmount, Me.grdActive})
        Me.grdviewVirtualAccounts.GridControl = Me.grdVirtualAccounts
        Me.grdviewVirtualAccounts.Name = "grdviewVirtualAccounts"
        Me.grdviewVirtualAccounts.OptionsFind.AlwaysVisible = True
        Me.grdviewVirtualAccounts.OptionsFind.FindNullPrompt = "عبارت مورد نظر را برای یافتن اینجا وارد کنید..."
        Me.grdviewVirtualAccounts.OptionsFind.ShowCloseButton = False
        Me.grdviewVirtualAccounts.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewVirtualAccounts.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewVirtualAccounts.OptionsView.ShowGroupPanel = False
        '
        'colId
        '
        Me.colId.Caption = "کد"
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.AllowEdit = False
        Me.colId.OptionsColumn.AllowFocus = False
        Me.colId.OptionsColumn.ReadOnly = True
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        Me.colId.Width = 40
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
        Me.colTitle.Width = 67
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
        Me.colDescription.VisibleIndex = 3
        Me.colDescription.Width = 199
        '
        'colInitialAmount
        '
        Me.colInitialAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colInitialAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colInitialAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colInitialAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colInitialAmount.Caption = "مانده اولیه"
        Me.colInitialAmount.DisplayFormat.FormatString = "N0"
        Me.colInitialAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colInitialAmount.FieldName = "InitialAmount"
        Me.colInitialAmount.MaxWidth = 150
        Me.colInitialAmount.MinWidth = 100
        Me.colInitialAmount.Name = "colInitialAmount"
        Me.colInitialAmount.OptionsColumn.AllowEdit = False
        Me.colInitialAmount.OptionsColumn.AllowFocus = False
        Me.colInitialAmount.OptionsColumn.ReadOnly = True
        Me.colInitialAmount.Visible = True
        Me.colInitialAmount.VisibleIndex = 2
        Me.colInitialAmount.Width = 100
        '
        'grdActive
        '
        Me.grdActive.AppearanceHeader.Options.UseTextOptions = True
        Me.grdActive.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdActive.Caption = "فعال"
        Me.grdActive.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.grdActive.FieldName = "Active"
        Me.grdActive.MaxWidth = 40
        Me.grdActive.MinWidth = 40
        Me.grdActive.Name = "grdActive"
        Me.grdActive.OptionsColumn.AllowEdit = False
        Me.grdActive.OptionsColumn.AllowFocus = False
        Me.grdActive.OptionsColumn.ReadOnly = True
        Me.grdActive.Visible = True
        Me.grdActive.VisibleIndex = 4
        Me.grdActive.Width = 40
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Location = New System.Drawing.Point(580, 482)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(81, 38)
        Me.btnDelete.StyleController = Me.LayoutControl1
        Me.btnDelete.TabIndex = 23
        Me.btnDelete.Text = "حذف"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 482)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(99, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 24
        Me.btnClose.Text = "انصراف"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.EmptySpaceItem1, Me.LayoutControlItem5, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem6, Me.LayoutControlItem11})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(875, 532)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnClose
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 470)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(103, 42)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnDelete
        Me.LayoutControlItem2.Location = New System.Drawing.Point(568, 470)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.grdVirtualAccounts
        Me.LayoutControlItem3.Location = New System.Drawing.Point(427, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(428, 470)
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(103, 470)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(465, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnEdit
        Me.LayoutControlItem5.Location = New System.Drawing.Point(653, 470)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(97, 26)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(117, 42)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.ListBoxControlVirtualAccountRelatedDuesKindsAndTypes
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(427, 210)
        Me.LayoutControlItem7.Text = "ارتباط به گروه های دریافتی"
        Me.LayoutControlItem7.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(211, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnAdd
        Me.LayoutControlItem8.Location = New System.Drawing.Point(770, 470)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnRelateDuesTypesAndKinds
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 210)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(427, 42)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.ListBoxControlVirtualAccountRelatedCostKindsAndTypes
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 252)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(427, 176)
        Me.LayoutControlItem6.Text = "ارتباط به گروه های هزینه"
        Me.LayoutControlItem6.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(211, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnRelateCostTypesAndKinds
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 428)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(427, 42)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(319, 176)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.ParentForm = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 94
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("tahoma", 12.0!)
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
        Me.LabelControl1.Text = "در حال بارگذاری داده ها. لطفا منتظر بمانید...."
        '
        'mngVirtualAccounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(875, 532)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "mngVirtualAccounts"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مدیریت حسابهای مجازی  ::  کاشانه"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ListBoxControlVirtualAccountRelatedCostKindsAndTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListBoxControlVirtualAccountRelatedDuesKindsAndTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdVirtualAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewVirtualAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grdVirtualAccounts As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewVirtualAccounts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ListBoxControlVirtualAccountRelatedDuesKindsAndTypes As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnRelateDuesTypesAndKinds As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnRelateCostTypesAndKinds As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListBoxControlVirtualAccountRelatedCostKindsAndTypes As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colInitialAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdActive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
