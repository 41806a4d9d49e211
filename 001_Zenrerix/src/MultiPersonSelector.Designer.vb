<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MultiPersonSelector
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MultiPersonSelector))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.PopupContainerEditSelectedPersons = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.PopupContainerControlSelectedDues = New DevExpress.XtraEditors.PopupContainerControl()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.grdPersons = New DevExpress.XtraGrid.GridControl()
        Me.grdviewPersons = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenant = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMobile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.btnDeSelectAllPersons = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectAllPersons = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerEditSelectedPersons.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerControlSelectedDues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControlSelectedDues.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.grdPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(209, 28)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(600, 382)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'PopupContainerEditSelectedPersons
        '
        Me.PopupContainerEditSelectedPersons.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PopupContainerEditSelectedPersons.EditValue = "هیچ شخصی انتخاب نشده است"
        Me.PopupContainerEditSelectedPersons.Location = New System.Drawing.Point(0, 0)
        Me.PopupContainerEditSelectedPersons.Name = "PopupContainerEditSelectedPersons"
        Me.PopupContainerEditSelectedPersons.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PopupContainerEditSelectedPersons.Properties.Appearance.Options.UseFont = True
        Me.PopupContainerEditSelectedPersons.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PopupContainerEditSelectedPersons.Properties.PopupControl = Me.PopupContainerControlSelectedDues
        Me.PopupContainerEditSelectedPersons.Size = New System.Drawing.Size(209, 28)
        Me.PopupContainerEditSelectedPersons.StyleController = Me.LayoutControl1
        Me.PopupContainerEditSelectedPersons.TabIndex = 95
        '
        'PopupContainerControlSelectedDues
        '
        Me.PopupContainerControlSelectedDues.Controls.Add(Me.LayoutControl3)
        Me.PopupContainerControlSelectedDues.Location = New System.Drawing.Point(0, 29)
        Me.PopupContainerControlSelectedDues.Name = "PopupContainerControlSelectedDues"
        Me.PopupContainerControlSelectedDues.Size = New System.Drawing.Size(600, 314)
        Me.PopupContainerControlSelectedDues.TabIndex = 96
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.grdPersons)
        Me.LayoutControl3.Controls.Add(Me.btnDeSelectAllPersons)
        Me.LayoutControl3.Controls.Add(Me.btnSelectAllPersons)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl3.Root = Me.LayoutControlGroup4
        Me.LayoutControl3.Size = New System.Drawing.Size(600, 314)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'grdPersons
        '
        Me.grdPersons.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdPersons.EmbeddedNavigator.Buttons.Append.Hint = "اضافه"
        Me.grdPersons.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdPersons.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو اصلاح"
        Me.grdPersons.EmbeddedNavigator.Buttons.Edit.Hint = "اصلاح"
        Me.grdPersons.EmbeddedNavigator.Buttons.EndEdit.Hint = "پایان اصلاح"
        Me.grdPersons.EmbeddedNavigator.Buttons.First.Hint = "مورد اول"
        Me.grdPersons.EmbeddedNavigator.Buttons.Last.Hint = "مورد آخر"
        Me.grdPersons.EmbeddedNavigator.Buttons.Next.Hint = "مورد بعد"
        Me.grdPersons.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعد"
        Me.grdPersons.EmbeddedNavigator.Buttons.Prev.Hint = "مورد قبل"
        Me.grdPersons.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبل"
        Me.grdPersons.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdPersons.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdPersons.EmbeddedNavigator.TextStringFormat = "شخص {0} از {1}"
        Me.grdPersons.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdPersons.Location = New System.Drawing.Point(4, 4)
        Me.grdPersons.MainView = Me.grdviewPersons
        Me.grdPersons.Name = "grdPersons"
        Me.grdPersons.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1, Me.RepositoryItemMemoExEdit1, Me.RepositoryItemImageComboBox1})
        Me.grdPersons.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdPersons.Size = New System.Drawing.Size(592, 264)
        Me.grdPersons.TabIndex = 97
        Me.grdPersons.UseEmbeddedNavigator = True
        Me.grdPersons.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewPersons})
        '
        'grdviewPersons
        '
        Me.grdviewPersons.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewPersons.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPersons.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewPersons.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewPersons.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewPersons.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewPersons.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colName, Me.colOwner, Me.colTenant, Me.colMobile})
        Me.grdviewPersons.GridControl = Me.grdPersons
        Me.grdviewPersons.Name = "grdviewPersons"
        Me.grdviewPersons.OptionsFind.AlwaysVisible = True
        Me.grdviewPersons.OptionsFind.FindNullPrompt = "جستجو..."
        Me.grdviewPersons.OptionsFind.ShowCloseButton = False
        Me.grdviewPersons.OptionsSelection.MultiSelect = True
        Me.grdviewPersons.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.grdviewPersons.OptionsView.ColumnAutoWidth = False
        Me.grdviewPersons.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewPersons.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewPersons.OptionsView.ShowGroupPanel = False
        '
        'colId
        '
        Me.colId.Caption = "شناسه"
        Me.colId.FieldName = "شناسه"
        Me.colId.Name = "colId"
        '
        'colName
        '
        Me.colName.AppearanceCell.Options.UseTextOptions = True
        Me.colName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colName.AppearanceHeader.Options.UseTextOptions = True
        Me.colName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colName.Caption = "نام"
        Me.colName.FieldName = "نام"
        Me.colName.Name = "colName"
        Me.colName.OptionsColumn.AllowEdit = False
        Me.colName.OptionsColumn.AllowFocus = False
        Me.colName.OptionsColumn.ReadOnly = True
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 1
        Me.colName.Width = 82
        '
        'colOwner
        '
        Me.colOwner.AppearanceCell.Options.UseTextOptions = True
        Me.colOwner.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colOwner.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwner.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwner.Caption = "مالک"
        Me.colOwner.FieldName = "Owner"
        Me.colOwner.Name = "colOwner"
        Me.colOwner.OptionsColumn.AllowEdit = False
        Me.colOwner.OptionsColumn.AllowFocus = False
        Me.colOwner.OptionsColumn.ReadOnly = True
        Me.colOwner.Visible = True
        Me.colOwner.VisibleIndex = 2
        Me.colOwner.Width = 78
        '
        'colTenant
        '
        Me.colTenant.AppearanceCell.Options.UseTextOptions = True
        Me.colTenant.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTenant.AppearanceHeader.Options.UseTextOptions = True
        Me.colTenant.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTenant.Caption = "مستاجر"
        Me.colTenant.FieldName = "Tenant"
        Me.colTenant.Name = "colTenant"
        Me.colTenant.OptionsColumn.AllowEdit = False
        Me.colTenant.OptionsColumn.AllowFocus = False
        Me.colTenant.OptionsColumn.ReadOnly = True
        Me.colTenant.OptionsFilter.AllowFilter = False
        Me.colTenant.Visible = True
        Me.colTenant.VisibleIndex = 3
        Me.colTenant.Width = 121
        '
        'colMobile
        '
        Me.colMobile.Caption = "موبایل"
        Me.colMobile.FieldName = "Mobile1"
        Me.colMobile.Name = "colMobile"
        Me.colMobile.OptionsColumn.AllowEdit = False
        Me.colMobile.OptionsColumn.AllowFocus = False
        Me.colMobile.Visible = True
        Me.colMobile.VisibleIndex = 4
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
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'btnDeSelectAllPersons
        '
        Me.btnDeSelectAllPersons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeSelectAllPersons.Image = CType(resources.GetObject("btnDeSelectAllPersons.Image"), System.Drawing.Image)
        Me.btnDeSelectAllPersons.Location = New System.Drawing.Point(4, 272)
        Me.btnDeSelectAllPersons.Name = "btnDeSelectAllPersons"
        Me.btnDeSelectAllPersons.Size = New System.Drawing.Size(294, 38)
        Me.btnDeSelectAllPersons.StyleController = Me.LayoutControl3
        Me.btnDeSelectAllPersons.TabIndex = 94
        Me.btnDeSelectAllPersons.Text = "لغو انتخاب همه افراد"
        '
        'btnSelectAllPersons
        '
        Me.btnSelectAllPersons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAllPersons.Image = CType(resources.GetObject("btnSelectAllPersons.Image"), System.Drawing.Image)
        Me.btnSelectAllPersons.Location = New System.Drawing.Point(302, 272)
        Me.btnSelectAllPersons.Name = "btnSelectAllPersons"
        Me.btnSelectAllPersons.Size = New System.Drawing.Size(294, 38)
        Me.btnSelectAllPersons.StyleController = Me.LayoutControl3
        Me.btnSelectAllPersons.TabIndex = 93
        Me.btnSelectAllPersons.Text = "انتخاب همه افراد"
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlItem19, Me.LayoutControlItem1})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "مدیریت پرداخت ها"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(600, 314)
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnSelectAllPersons
        Me.LayoutControlItem10.Location = New System.Drawing.Point(298, 268)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(298, 42)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.btnDeSelectAllPersons
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 268)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(298, 42)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdPersons
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(596, 268)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'MultiPersonSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.PopupContainerControlSelectedDues)
        Me.Controls.Add(Me.PopupContainerEditSelectedPersons)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MaximumSize = New System.Drawing.Size(600, 28)
        Me.MinimumSize = New System.Drawing.Size(150, 28)
        Me.Name = "MultiPersonSelector"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(209, 28)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerEditSelectedPersons.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerControlSelectedDues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControlSelectedDues.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.grdPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PopupContainerEditSelectedPersons As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents PopupContainerControlSelectedDues As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnDeSelectAllPersons As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectAllPersons As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grdPersons As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewPersons As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colOwner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTenant As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colMobile As DevExpress.XtraGrid.Columns.GridColumn

End Class
