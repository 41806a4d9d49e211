Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraGrid.Columns
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngCostKinds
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngCostKinds))
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnHowDevide = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.grdHazinehKind = New DevExpress.XtraGrid.GridControl()
        Me.GridViewCostKind = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colExpenseId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colTopGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsSystematic = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContractorID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciHowDevide = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnMergeKinds = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grdHazinehKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewCostKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciHowDevide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("B Mitra", 9.75!)
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseTextOptions = True
        Me.btnClose.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 468)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "انصراف"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnPrint)
        Me.LayoutControl1.Controls.Add(Me.btnDelete)
        Me.LayoutControl1.Controls.Add(Me.btnHowDevide)
        Me.LayoutControl1.Controls.Add(Me.btnSaveChanges)
        Me.LayoutControl1.Controls.Add(Me.grdHazinehKind)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(968, 518)
        Me.LayoutControl1.TabIndex = 95
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("B Mitra", 9.75!)
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(473, 468)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(125, 38)
        Me.btnPrint.StyleController = Me.LayoutControl1
        Me.btnPrint.TabIndex = 24
        Me.btnPrint.Text = "چاپ 1"
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Font = New System.Drawing.Font("B Mitra", 9.75!)
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.Appearance.Options.UseTextOptions = True
        Me.btnDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.Location = New System.Drawing.Point(731, 468)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(98, 38)
        Me.btnDelete.StyleController = Me.LayoutControl1
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "حذف"
        '
        'btnHowDevide
        '
        Me.btnHowDevide.Appearance.Font = New System.Drawing.Font("B Mitra", 9.75!)
        Me.btnHowDevide.Appearance.Options.UseFont = True
        Me.btnHowDevide.Appearance.Options.UseTextOptions = True
        Me.btnHowDevide.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnHowDevide.Image = CType(resources.GetObject("btnHowDevide.Image"), System.Drawing.Image)
        Me.btnHowDevide.Location = New System.Drawing.Point(833, 468)
        Me.btnHowDevide.Name = "btnHowDevide"
        Me.btnHowDevide.Size = New System.Drawing.Size(123, 38)
        Me.btnHowDevide.StyleController = Me.LayoutControl1
        Me.btnHowDevide.TabIndex = 25
        Me.btnHowDevide.Text = "روش سهمیم هزینه ها"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Appearance.Font = New System.Drawing.Font("B Mitra", 9.75!)
        Me.btnSaveChanges.Appearance.Options.UseFont = True
        Me.btnSaveChanges.Appearance.Options.UseTextOptions = True
        Me.btnSaveChanges.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(602, 468)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(125, 38)
        Me.btnSaveChanges.StyleController = Me.LayoutControl1
        Me.btnSaveChanges.TabIndex = 1
        Me.btnSaveChanges.Text = "ذخیره تغییرات"
        '
        'grdHazinehKind
        '
        Me.grdHazinehKind.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdHazinehKind.EmbeddedNavigator.Buttons.Append.Hint = "ایجاد جدید"
        Me.grdHazinehKind.EmbeddedNavigator.Buttons.CancelEdit.Hint = "انصراف"
        Me.grdHazinehKind.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdHazinehKind.EmbeddedNavigator.Buttons.EndEdit.Hint = "ثبت"
        Me.grdHazinehKind.EmbeddedNavigator.Buttons.First.Hint = "اول"
        Me.grdHazinehKind.EmbeddedNavigator.Buttons.Last.Hint = "آخر"
        Me.grdHazinehKind.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdHazinehKind.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعد"
        Me.grdHazinehKind.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdHazinehKind.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبل"
        Me.grdHazinehKind.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdHazinehKind.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdHazinehKind.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdHazinehKind.Location = New System.Drawing.Point(12, 12)
        Me.grdHazinehKind.MainView = Me.GridViewCostKind
        Me.grdHazinehKind.Name = "grdHazinehKind"
        Me.grdHazinehKind.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1, Me.RepositoryItemComboBox1, Me.RepositoryItemComboBox2})
        Me.grdHazinehKind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdHazinehKind.Size = New System.Drawing.Size(944, 452)
        Me.grdHazinehKind.TabIndex = 0
        Me.grdHazinehKind.UseEmbeddedNavigator = True
        Me.grdHazinehKind.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewCostKind})
        '
        'GridViewCostKind
        '
        Me.GridViewCostKind.Appearance.HeaderPanel.Font = New System.Drawing.Font("B Mitra", 9.75!)
        Me.GridViewCostKind.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewCostKind.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewCostKind.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewCostKind.Appearance.Row.Font = New System.Drawing.Font("B Mitra", 9.75!)
        Me.GridViewCostKind.Appearance.Row.Options.UseFont = True
        Me.GridViewCostKind.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridViewCostKind.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewCostKind.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridViewCostKind.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewCostKind.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridViewCostKind.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewCostKind.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Mitra", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridViewCostKind.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridViewCostKind.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewCostKind.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewCostKind.AppearancePrint.Row.Font = New System.Drawing.Font("B Mitra", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridViewCostKind.AppearancePrint.Row.Options.UseFont = True
        Me.GridViewCostKind.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colExpenseId, Me.colCostType, Me.colTopGroup, Me.colGroup, Me.colTitle, Me.colIsSystematic, Me.colContractorID})
        Me.GridViewCostKind.GridControl = Me.grdHazinehKind
        Me.GridViewCostKind.GroupCount = 1
        Me.GridViewCostKind.Name = "GridViewCostKind"
        Me.GridViewCostKind.OptionsFind.AlwaysVisible = True
        Me.GridViewCostKind.OptionsFind.FindNullPrompt = "ارزش مورد نظر خود را در این قسمت تایپ کنید"
        Me.GridViewCostKind.OptionsFind.ShowCloseButton = False
        Me.GridViewCostKind.OptionsNavigation.AutoFocusNewRow = True
        Me.GridViewCostKind.OptionsPrint.PrintFilterInfo = True
        Me.GridViewCostKind.OptionsSelection.MultiSelect = True
        Me.GridViewCostKind.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewCostKind.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewCostKind.OptionsView.ShowGroupedColumns = True
        Me.GridViewCostKind.OptionsView.ShowGroupPanel = False
        Me.GridViewCostKind.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCostType, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colExpenseId
        '
        Me.colExpenseId.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.colExpenseId.Caption = "کد"
        Me.colExpenseId.FieldName = "Id"
        Me.colExpenseId.Name = "colExpenseId"
        '
        'colCostType
        '
        Me.colCostType.Caption = "نوع هزینه ا"
        Me.colCostType.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.colCostType.FieldName = "CostTypeId"
        Me.colCostType.Name = "colCostType"
        Me.colCostType.Visible = True
        Me.colCostType.VisibleIndex = 0
        Me.colCostType.Width = 83
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("درآمد", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("هزینه", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("سایر", 3, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بدهکاران", 6, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بستانکاران", 9, -1)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        Me.RepositoryItemImageComboBox1.NullText = "سایر"
        Me.RepositoryItemImageComboBox1.NullValuePromptShowForEmptyValue = True
        Me.RepositoryItemImageComboBox1.ShowNullValuePromptWhenFocused = True
        '
        'colTopGroup
        '
        Me.colTopGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTopGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTopGroup.Caption = "گروه اصلي هزينه"
        Me.colTopGroup.ColumnEdit = Me.RepositoryItemComboBox1
        Me.colTopGroup.FieldName = "TopGroup"
        Me.colTopGroup.Name = "colTopGroup"
        Me.colTopGroup.OptionsFilter.AllowFilter = False
        Me.colTopGroup.Visible = True
        Me.colTopGroup.VisibleIndex = 1
        Me.colTopGroup.Width = 190
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'colGroup
        '
        Me.colGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroup.Caption = "زیر گروه"
        Me.colGroup.ColumnEdit = Me.RepositoryItemComboBox2
        Me.colGroup.FieldName = "Group"
        Me.colGroup.Name = "colGroup"
        Me.colGroup.OptionsFilter.AllowFilter = False
        Me.colGroup.Visible = True
        Me.colGroup.VisibleIndex = 2
        Me.colGroup.Width = 165
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'colTitle
        '
        Me.colTitle.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.colTitle.AppearanceCell.Options.UseTextOptions = True
        Me.colTitle.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.colTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTitle.Caption = "عنوان هزینه"
        Me.colTitle.FieldName = "Title"
        Me.colTitle.Name = "colTitle"
        Me.colTitle.OptionsFilter.AllowFilter = False
        Me.colTitle.Visible = True
        Me.colTitle.VisibleIndex = 3
        Me.colTitle.Width = 192
        '
        'colIsSystematic
        '
        Me.colIsSystematic.FieldName = "IsSystematic"
        Me.colIsSystematic.Name = "colIsSystematic"
        '
        'colContractorID
        '
        Me.colContractorID.Caption = "کد قراردهنده"
        Me.colContractorID.FieldName = "AuthorId"
        Me.colContractorID.Name = "colContractorID"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.lciHowDevide, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(968, 518)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdHazinehKind
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem3"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(948, 456)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'lciHowDevide
        '
        Me.lciHowDevide.Control = Me.btnHowDevide
        Me.lciHowDevide.Location = New System.Drawing.Point(821, 456)
        Me.lciHowDevide.MaxSize = New System.Drawing.Size(127, 42)
        Me.lciHowDevide.MinSize = New System.Drawing.Size(127, 42)
        Me.lciHowDevide.Name = "lciHowDevide"
        Me.lciHowDevide.Size = New System.Drawing.Size(127, 42)
        Me.lciHowDevide.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciHowDevide.TextSize = New System.Drawing.Size(0, 0)
        Me.lciHowDevide.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnDelete
        Me.LayoutControlItem3.Location = New System.Drawing.Point(719, 456)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(102, 42)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(102, 42)
        Me.LayoutControlItem3.Name = "BaseLayoutItem2"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(102, 42)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnSaveChanges
        Me.LayoutControlItem4.Location = New System.Drawing.Point(590, 456)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(129, 42)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(129, 42)
        Me.LayoutControlItem4.Name = "BaseLayoutItem3"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(129, 42)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnPrint
        Me.LayoutControlItem5.Location = New System.Drawing.Point(461, 456)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(129, 42)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(129, 42)
        Me.LayoutControlItem5.Name = "LayoutControlItem1"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(129, 42)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnClose
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 456)
        Me.LayoutControlItem6.Name = "LayoutControlItem2"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(104, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(104, 456)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(357, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(326, 216)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 94
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("B Mitra", 12.0!)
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
        Me.LabelControl1.Text = "ذخیره سازی با موفقیت انجام شد"
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(968, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(19, 518)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("52af4824-4d1d-409a-b77f-b7e1a1adeda4")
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
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(200, 518)
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(191, 491)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.btnMergeKinds)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(191, 491)
        Me.LayoutControl2.TabIndex = 98
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'btnMergeKinds
        '
        Me.btnMergeKinds.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnMergeKinds.Location = New System.Drawing.Point(4, 4)
        Me.btnMergeKinds.Name = "btnMergeKinds"
        Me.btnMergeKinds.Size = New System.Drawing.Size(183, 22)
        Me.btnMergeKinds.StyleController = Me.LayoutControl2
        Me.btnMergeKinds.TabIndex = 97
        Me.btnMergeKinds.Text = "ادغام کد های هزینه"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.EmptySpaceItem2})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(191, 491)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnMergeKinds
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem7"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(187, 26)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 26)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(187, 461)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'mngCostKinds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(987, 518)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(900, 550)
        Me.Name = "mngCostKinds"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "دسته بندی در آمدها هزینه ها"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grdHazinehKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewCostKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciHowDevide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdHazinehKind As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewCostKind As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colExpenseId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle As GridColumn
    Friend WithEvents btnDelete As SimpleButton
    Friend WithEvents btnPrint As SimpleButton
    Friend WithEvents colTopGroup As GridColumn
    Friend WithEvents colGroup As GridColumn
    Friend WithEvents RepositoryItemImageComboBox1 As RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemComboBox1 As RepositoryItemComboBox
    Friend WithEvents RepositoryItemComboBox2 As RepositoryItemComboBox
    Friend WithEvents colIsSystematic As GridColumn
    Friend WithEvents btnHowDevide As SimpleButton
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As LabelControl
    Friend WithEvents colCostType As GridColumn
    Friend WithEvents colContractorID As GridColumn
    Friend WithEvents LayoutControl1 As LayoutControl
    Friend WithEvents LayoutControlGroup1 As LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As LayoutControlItem
    Friend WithEvents lciHowDevide As LayoutControlItem
    Friend WithEvents LayoutControlItem3 As LayoutControlItem
    Friend WithEvents LayoutControlItem4 As LayoutControlItem
    Friend WithEvents LayoutControlItem5 As LayoutControlItem
    Friend WithEvents LayoutControlItem6 As LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As EmptySpaceItem
    Friend WithEvents DockPanel1 As DockPanel
    Friend WithEvents DockPanel1_Container As ControlContainer
    Friend WithEvents DockManager1 As DockManager
    Friend WithEvents btnMergeKinds As SimpleButton
    Friend WithEvents LayoutControl2 As LayoutControl
    Friend WithEvents LayoutControlGroup2 As LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As EmptySpaceItem
    Friend WithEvents hideContainerRight As AutoHideContainer
End Class
