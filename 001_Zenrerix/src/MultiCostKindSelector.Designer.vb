<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MultiCostKindSelector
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
        Me.PopupContainerEditSelectedCost = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.PopupContainerControlSelectedCost = New DevExpress.XtraEditors.PopupContainerControl()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.trlsCostKinds = New DevExpress.XtraTreeList.TreeList()
        Me.trlscolCostTypeId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolCostKindId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlsColCostTitle = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.btnDeSelectAllCostTypes = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectAllCostTypes = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel2 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessageParentIsSelected = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PopupContainerEditSelectedCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerControlSelectedCost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControlSelectedCost.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.trlsCostKinds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PopupContainerEditSelectedCost
        '
        Me.PopupContainerEditSelectedCost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PopupContainerEditSelectedCost.EditValue = "آزمایشی"
        Me.PopupContainerEditSelectedCost.Location = New System.Drawing.Point(0, 0)
        Me.PopupContainerEditSelectedCost.Name = "PopupContainerEditSelectedCost"
        Me.PopupContainerEditSelectedCost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PopupContainerEditSelectedCost.Properties.Appearance.Options.UseFont = True
        Me.PopupContainerEditSelectedCost.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        Me.PopupContainerEditSelectedCost.Properties.PopupControl = Me.PopupContainerControlSelectedCost
        Me.PopupContainerEditSelectedCost.Size = New System.Drawing.Size(300, 28)
        Me.PopupContainerEditSelectedCost.TabIndex = 95
        '
        'PopupContainerControlSelectedCost
        '
        Me.PopupContainerControlSelectedCost.Controls.Add(Me.LayoutControl3)
        Me.PopupContainerControlSelectedCost.Location = New System.Drawing.Point(0, 27)
        Me.PopupContainerControlSelectedCost.Name = "PopupContainerControlSelectedCost"
        Me.PopupContainerControlSelectedCost.Size = New System.Drawing.Size(548, 352)
        Me.PopupContainerControlSelectedCost.TabIndex = 96
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.trlsCostKinds)
        Me.LayoutControl3.Controls.Add(Me.btnDeSelectAllCostTypes)
        Me.LayoutControl3.Controls.Add(Me.btnSelectAllCostTypes)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl3.Root = Me.LayoutControlGroup4
        Me.LayoutControl3.Size = New System.Drawing.Size(548, 352)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'trlsCostKinds
        '
        Me.trlsCostKinds.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.trlscolCostTypeId, Me.trlscolCostKindId, Me.trlsColCostTitle})
        Me.trlsCostKinds.Location = New System.Drawing.Point(4, 4)
        Me.trlsCostKinds.Name = "trlsCostKinds"
        Me.trlsCostKinds.OptionsBehavior.Editable = False
        Me.trlsCostKinds.OptionsView.EnableAppearanceEvenRow = True
        Me.trlsCostKinds.OptionsView.EnableAppearanceOddRow = True
        Me.trlsCostKinds.OptionsView.ShowCheckBoxes = True
        Me.trlsCostKinds.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.trlsCostKinds.Size = New System.Drawing.Size(540, 318)
        Me.trlsCostKinds.TabIndex = 97
        '
        'trlscolCostTypeId
        '
        Me.trlscolCostTypeId.Caption = "کد"
        Me.trlscolCostTypeId.FieldName = "CostTypeId"
        Me.trlscolCostTypeId.Name = "trlscolCostTypeId"
        '
        'trlscolCostKindId
        '
        Me.trlscolCostKindId.Caption = "کد"
        Me.trlscolCostKindId.FieldName = "CostKindId"
        Me.trlscolCostKindId.Name = "trlscolCostKindId"
        '
        'trlsColCostTitle
        '
        Me.trlsColCostTitle.Caption = "عنوان"
        Me.trlsColCostTitle.FieldName = "Title"
        Me.trlsColCostTitle.MinWidth = 52
        Me.trlsColCostTitle.Name = "trlsColCostTitle"
        Me.trlsColCostTitle.Visible = True
        Me.trlsColCostTitle.VisibleIndex = 0
        Me.trlsColCostTitle.Width = 449
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'btnDeSelectAllCostTypes
        '
        Me.btnDeSelectAllCostTypes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeSelectAllCostTypes.Location = New System.Drawing.Point(4, 326)
        Me.btnDeSelectAllCostTypes.Name = "btnDeSelectAllCostTypes"
        Me.btnDeSelectAllCostTypes.Size = New System.Drawing.Size(268, 22)
        Me.btnDeSelectAllCostTypes.StyleController = Me.LayoutControl3
        Me.btnDeSelectAllCostTypes.TabIndex = 94
        Me.btnDeSelectAllCostTypes.Text = "برداشتن انتخاب همه"
        '
        'btnSelectAllCostTypes
        '
        Me.btnSelectAllCostTypes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAllCostTypes.Location = New System.Drawing.Point(276, 326)
        Me.btnSelectAllCostTypes.Name = "btnSelectAllCostTypes"
        Me.btnSelectAllCostTypes.Size = New System.Drawing.Size(268, 22)
        Me.btnSelectAllCostTypes.StyleController = Me.LayoutControl3
        Me.btnSelectAllCostTypes.TabIndex = 93
        Me.btnSelectAllCostTypes.Text = "انتخاب همه"
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlItem19, Me.LayoutControlItem5})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(548, 352)
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnSelectAllCostTypes
        Me.LayoutControlItem10.Location = New System.Drawing.Point(272, 322)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(272, 26)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.btnDeSelectAllCostTypes
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 322)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(272, 26)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.trlsCostKinds
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(544, 322)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'FlyoutPanel2
        '
        Me.FlyoutPanel2.Controls.Add(Me.lblMessageParentIsSelected)
        Me.FlyoutPanel2.Location = New System.Drawing.Point(11, 134)
        Me.FlyoutPanel2.Name = "FlyoutPanel2"
        Me.FlyoutPanel2.Options.AnchorType = DevExpress.Utils.Win.PopupToolWindowAnchor.Control
        Me.FlyoutPanel2.Options.CloseOnOuterClick = True
        Me.FlyoutPanel2.OwnerControl = Me.trlsCostKinds
        Me.FlyoutPanel2.Size = New System.Drawing.Size(272, 65)
        Me.FlyoutPanel2.TabIndex = 97
        '
        'lblMessageParentIsSelected
        '
        Me.lblMessageParentIsSelected.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblMessageParentIsSelected.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessageParentIsSelected.Appearance.Options.UseFont = True
        Me.lblMessageParentIsSelected.Appearance.Options.UseForeColor = True
        Me.lblMessageParentIsSelected.Appearance.Options.UseTextOptions = True
        Me.lblMessageParentIsSelected.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessageParentIsSelected.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMessageParentIsSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessageParentIsSelected.Location = New System.Drawing.Point(0, 0)
        Me.lblMessageParentIsSelected.Name = "lblMessageParentIsSelected"
        Me.lblMessageParentIsSelected.Size = New System.Drawing.Size(272, 65)
        Me.lblMessageParentIsSelected.TabIndex = 1
        Me.lblMessageParentIsSelected.Text = "یکی از شق ها قبلا انتخاب شده است"
        '
        'MultiCostKindSelector
        '
        Me.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.FlyoutPanel2)
        Me.Controls.Add(Me.PopupContainerControlSelectedCost)
        Me.Controls.Add(Me.PopupContainerEditSelectedCost)
        Me.MinimumSize = New System.Drawing.Size(0, 28)
        Me.Name = "MultiCostKindSelector"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(300, 28)
        CType(Me.PopupContainerEditSelectedCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerControlSelectedCost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControlSelectedCost.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.trlsCostKinds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PopupContainerEditSelectedCost As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents PopupContainerControlSelectedCost As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents trlsCostKinds As DevExpress.XtraTreeList.TreeList
    Friend WithEvents trlscolCostTypeId As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolCostKindId As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlsColCostTitle As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnDeSelectAllCostTypes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectAllCostTypes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FlyoutPanel2 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMessageParentIsSelected As DevExpress.XtraEditors.LabelControl
End Class
