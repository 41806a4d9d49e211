<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MultiUnitSelector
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MultiUnitSelector))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.PopupContainerEditSelectedUnits = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.PopupContainerControlSelectedDues = New DevExpress.XtraEditors.PopupContainerControl()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.grdUnits = New DevExpress.XtraGrid.GridControl()
        Me.grdviewUnit = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colstage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMetraj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsEmpty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoCharge = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.btnDeSelectAllUnits = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectAllUnits = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerEditSelectedUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerControlSelectedDues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControlSelectedDues.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.grdUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewUnit, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LayoutControl1.Size = New System.Drawing.Size(150, 28)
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
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(150, 28)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'PopupContainerEditSelectedUnits
        '
        Me.PopupContainerEditSelectedUnits.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PopupContainerEditSelectedUnits.EditValue = "ليست"
        Me.PopupContainerEditSelectedUnits.Location = New System.Drawing.Point(0, 0)
        Me.PopupContainerEditSelectedUnits.Name = "PopupContainerEditSelectedUnits"
        Me.PopupContainerEditSelectedUnits.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.PopupContainerEditSelectedUnits.Properties.Appearance.Options.UseFont = True
        Me.PopupContainerEditSelectedUnits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PopupContainerEditSelectedUnits.Properties.PopupControl = Me.PopupContainerControlSelectedDues
        Me.PopupContainerEditSelectedUnits.Size = New System.Drawing.Size(150, 28)
        Me.PopupContainerEditSelectedUnits.StyleController = Me.LayoutControl1
        Me.PopupContainerEditSelectedUnits.TabIndex = 95
        '
        'PopupContainerControlSelectedDues
        '
        Me.PopupContainerControlSelectedDues.Controls.Add(Me.LayoutControl3)
        Me.PopupContainerControlSelectedDues.Location = New System.Drawing.Point(0, 29)
        Me.PopupContainerControlSelectedDues.Name = "PopupContainerControlSelectedDues"
        Me.PopupContainerControlSelectedDues.Size = New System.Drawing.Size(512, 314)
        Me.PopupContainerControlSelectedDues.TabIndex = 96
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.grdUnits)
        Me.LayoutControl3.Controls.Add(Me.btnDeSelectAllUnits)
        Me.LayoutControl3.Controls.Add(Me.btnSelectAllUnits)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl3.Root = Me.LayoutControlGroup4
        Me.LayoutControl3.Size = New System.Drawing.Size(512, 314)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'grdUnits
        '
        Me.grdUnits.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdUnits.EmbeddedNavigator.Buttons.Append.Hint = "افزودن"
        Me.grdUnits.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdUnits.EmbeddedNavigator.Buttons.CancelEdit.Hint = "انصراف از اعمال تغییرات"
        Me.grdUnits.EmbeddedNavigator.Buttons.Edit.Hint = "ويرايش"
        Me.grdUnits.EmbeddedNavigator.Buttons.EndEdit.Hint = "اتمام ویرایش"
        Me.grdUnits.EmbeddedNavigator.Buttons.First.Hint = "اول"
        Me.grdUnits.EmbeddedNavigator.Buttons.Last.Hint = "آخر"
        Me.grdUnits.EmbeddedNavigator.Buttons.Next.Hint = "بعد"
        Me.grdUnits.EmbeddedNavigator.Buttons.NextPage.Hint = "بعد 10 "
        Me.grdUnits.EmbeddedNavigator.Buttons.Prev.Hint = "قبل"
        Me.grdUnits.EmbeddedNavigator.Buttons.PrevPage.Hint = "قبل 10"
        Me.grdUnits.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdUnits.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdUnits.EmbeddedNavigator.TextStringFormat = "تعداد: {0}"
        Me.grdUnits.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdUnits.Location = New System.Drawing.Point(4, 4)
        Me.grdUnits.MainView = Me.grdviewUnit
        Me.grdUnits.Name = "grdUnits"
        Me.grdUnits.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSpinEdit1, Me.RepositoryItemMemoExEdit1, Me.RepositoryItemImageComboBox1})
        Me.grdUnits.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdUnits.Size = New System.Drawing.Size(504, 264)
        Me.grdUnits.TabIndex = 97
        Me.grdUnits.UseEmbeddedNavigator = True
        Me.grdUnits.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewUnit})
        '
        'grdviewUnit
        '
        Me.grdviewUnit.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewUnit.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewUnit.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewUnit.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewUnit.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewUnit.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewUnit.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colGroup, Me.colUnitName, Me.colstage, Me.colMetraj, Me.colIsEmpty, Me.colNoCharge})
        Me.grdviewUnit.GridControl = Me.grdUnits
        Me.grdviewUnit.Name = "grdviewUnit"
        Me.grdviewUnit.OptionsFind.AlwaysVisible = True
        Me.grdviewUnit.OptionsFind.FindNullPrompt = "یک مقداری را وارد کنید..."
        Me.grdviewUnit.OptionsFind.ShowCloseButton = False
        Me.grdviewUnit.OptionsSelection.MultiSelect = True
        Me.grdviewUnit.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.grdviewUnit.OptionsView.ColumnAutoWidth = False
        Me.grdviewUnit.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewUnit.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewUnit.OptionsView.ShowGroupPanel = False
        '
        'colId
        '
        Me.colId.Caption = "کد واحد"
        Me.colId.FieldName = "کد واحد"
        Me.colId.Name = "colId"
        '
        'colGroup
        '
        Me.colGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroup.Caption = "گروه"
        Me.colGroup.FieldName = "گروه"
        Me.colGroup.Name = "colGroup"
        Me.colGroup.OptionsColumn.AllowEdit = False
        Me.colGroup.OptionsColumn.AllowFocus = False
        Me.colGroup.OptionsColumn.ReadOnly = True
        Me.colGroup.Visible = True
        Me.colGroup.VisibleIndex = 1
        Me.colGroup.Width = 82
        '
        'colUnitName
        '
        Me.colUnitName.AppearanceCell.Options.UseTextOptions = True
        Me.colUnitName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnitName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitName.Caption = "شماره واحد"
        Me.colUnitName.FieldName = "شماره واحد"
        Me.colUnitName.Name = "colUnitName"
        Me.colUnitName.OptionsColumn.AllowEdit = False
        Me.colUnitName.OptionsColumn.AllowFocus = False
        Me.colUnitName.OptionsColumn.ReadOnly = True
        Me.colUnitName.Visible = True
        Me.colUnitName.VisibleIndex = 2
        Me.colUnitName.Width = 78
        '
        'colstage
        '
        Me.colstage.AppearanceCell.Options.UseTextOptions = True
        Me.colstage.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colstage.AppearanceHeader.Options.UseTextOptions = True
        Me.colstage.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colstage.Caption = "طبقه"
        Me.colstage.DisplayFormat.FormatString = "n0"
        Me.colstage.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colstage.FieldName = "طبقه"
        Me.colstage.Name = "colstage"
        Me.colstage.OptionsColumn.AllowEdit = False
        Me.colstage.OptionsColumn.AllowFocus = False
        Me.colstage.OptionsColumn.ReadOnly = True
        Me.colstage.OptionsFilter.AllowFilter = False
        Me.colstage.Visible = True
        Me.colstage.VisibleIndex = 3
        Me.colstage.Width = 50
        '
        'colMetraj
        '
        Me.colMetraj.AppearanceCell.Options.UseTextOptions = True
        Me.colMetraj.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colMetraj.AppearanceHeader.Options.UseTextOptions = True
        Me.colMetraj.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMetraj.Caption = "متراژ"
        Me.colMetraj.FieldName = "متراژ"
        Me.colMetraj.Name = "colMetraj"
        Me.colMetraj.OptionsColumn.AllowEdit = False
        Me.colMetraj.OptionsColumn.AllowFocus = False
        Me.colMetraj.OptionsColumn.ReadOnly = True
        Me.colMetraj.OptionsFilter.AllowFilter = False
        Me.colMetraj.Visible = True
        Me.colMetraj.VisibleIndex = 4
        Me.colMetraj.Width = 36
        '
        'colIsEmpty
        '
        Me.colIsEmpty.AppearanceHeader.Options.UseTextOptions = True
        Me.colIsEmpty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIsEmpty.Caption = "واحد تخلیه شده"
        Me.colIsEmpty.FieldName = "واحد تخلیه شده"
        Me.colIsEmpty.Name = "colIsEmpty"
        Me.colIsEmpty.OptionsColumn.AllowEdit = False
        Me.colIsEmpty.OptionsColumn.AllowFocus = False
        Me.colIsEmpty.OptionsColumn.ReadOnly = True
        Me.colIsEmpty.OptionsFilter.AllowFilter = False
        Me.colIsEmpty.Visible = True
        Me.colIsEmpty.VisibleIndex = 6
        Me.colIsEmpty.Width = 74
        '
        'colNoCharge
        '
        Me.colNoCharge.AppearanceHeader.Options.UseTextOptions = True
        Me.colNoCharge.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNoCharge.Caption = "عدم محاسبه شارژ"
        Me.colNoCharge.FieldName = "عدم محاسبه شارژ"
        Me.colNoCharge.Name = "colNoCharge"
        Me.colNoCharge.OptionsColumn.AllowEdit = False
        Me.colNoCharge.OptionsColumn.AllowFocus = False
        Me.colNoCharge.OptionsColumn.ReadOnly = True
        Me.colNoCharge.OptionsFilter.AllowFilter = False
        Me.colNoCharge.Visible = True
        Me.colNoCharge.VisibleIndex = 5
        Me.colNoCharge.Width = 74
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
        'btnDeSelectAllUnits
        '
        Me.btnDeSelectAllUnits.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeSelectAllUnits.Image = CType(resources.GetObject("btnDeSelectAllUnits.Image"), System.Drawing.Image)
        Me.btnDeSelectAllUnits.Location = New System.Drawing.Point(4, 272)
        Me.btnDeSelectAllUnits.Name = "btnDeSelectAllUnits"
        Me.btnDeSelectAllUnits.Size = New System.Drawing.Size(250, 38)
        Me.btnDeSelectAllUnits.StyleController = Me.LayoutControl3
        Me.btnDeSelectAllUnits.TabIndex = 94
        Me.btnDeSelectAllUnits.Text = "عدم انتخاب همه‌‌ واحد ها"
        '
        'btnSelectAllUnits
        '
        Me.btnSelectAllUnits.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAllUnits.Image = CType(resources.GetObject("btnSelectAllUnits.Image"), System.Drawing.Image)
        Me.btnSelectAllUnits.Location = New System.Drawing.Point(258, 272)
        Me.btnSelectAllUnits.Name = "btnSelectAllUnits"
        Me.btnSelectAllUnits.Size = New System.Drawing.Size(250, 38)
        Me.btnSelectAllUnits.StyleController = Me.LayoutControl3
        Me.btnSelectAllUnits.TabIndex = 93
        Me.btnSelectAllUnits.Text = "انتخاب همه‌ی واحد ها"
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlItem19, Me.LayoutControlItem1})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(512, 314)
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnSelectAllUnits
        Me.LayoutControlItem10.Location = New System.Drawing.Point(254, 268)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(254, 42)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.btnDeSelectAllUnits
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 268)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(254, 42)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdUnits
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(508, 268)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'MultiUnitSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.PopupContainerControlSelectedDues)
        Me.Controls.Add(Me.PopupContainerEditSelectedUnits)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MaximumSize = New System.Drawing.Size(0, 28)
        Me.MinimumSize = New System.Drawing.Size(150, 28)
        Me.Name = "MultiUnitSelector"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(150, 28)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerEditSelectedUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerControlSelectedDues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControlSelectedDues.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.grdUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewUnit, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents PopupContainerEditSelectedUnits As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents PopupContainerControlSelectedDues As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnDeSelectAllUnits As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectAllUnits As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grdUnits As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewUnit As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colstage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMetraj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsEmpty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoCharge As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
End Class
