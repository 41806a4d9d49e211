<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MultiDuesKindSelector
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MultiDuesKindSelector))
        Me.PopupContainerEditSelectedDues = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.PopupContainerControlSelectedDues = New DevExpress.XtraEditors.PopupContainerControl()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.trlsDuesKinds = New DevExpress.XtraTreeList.TreeList()
        Me.trlscolDuesTypeId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlscolDuesKindId = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.trlsColDuesTitle = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.btnDeSelectAllDuesTypes = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectAllDuesTypes = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel2 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessageParentIsSelected = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PopupContainerEditSelectedDues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerControlSelectedDues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControlSelectedDues.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.trlsDuesKinds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PopupContainerEditSelectedDues
        '
        Me.PopupContainerEditSelectedDues.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PopupContainerEditSelectedDues.EditValue = "همه انواع حق عضویت"
        Me.PopupContainerEditSelectedDues.Location = New System.Drawing.Point(0, 0)
        Me.PopupContainerEditSelectedDues.Name = "PopupContainerEditSelectedDues"
        Me.PopupContainerEditSelectedDues.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.PopupContainerEditSelectedDues.Properties.Appearance.Options.UseFont = True
        Me.PopupContainerEditSelectedDues.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PopupContainerEditSelectedDues.Properties.PopupControl = Me.PopupContainerControlSelectedDues
        Me.PopupContainerEditSelectedDues.Size = New System.Drawing.Size(300, 28)
        Me.PopupContainerEditSelectedDues.TabIndex = 95
        '
        'PopupContainerControlSelectedDues
        '
        Me.PopupContainerControlSelectedDues.Controls.Add(Me.LayoutControl3)
        Me.PopupContainerControlSelectedDues.Location = New System.Drawing.Point(0, 27)
        Me.PopupContainerControlSelectedDues.Name = "PopupContainerControlSelectedDues"
        Me.PopupContainerControlSelectedDues.Size = New System.Drawing.Size(548, 352)
        Me.PopupContainerControlSelectedDues.TabIndex = 96
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.trlsDuesKinds)
        Me.LayoutControl3.Controls.Add(Me.btnDeSelectAllDuesTypes)
        Me.LayoutControl3.Controls.Add(Me.btnSelectAllDuesTypes)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl3.Root = Me.LayoutControlGroup4
        Me.LayoutControl3.Size = New System.Drawing.Size(548, 352)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'trlsDuesKinds
        '
        Me.trlsDuesKinds.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.trlscolDuesTypeId, Me.trlscolDuesKindId, Me.trlsColDuesTitle})
        Me.trlsDuesKinds.Location = New System.Drawing.Point(4, 4)
        Me.trlsDuesKinds.Name = "trlsDuesKinds"
        Me.trlsDuesKinds.OptionsBehavior.Editable = False
        Me.trlsDuesKinds.OptionsView.EnableAppearanceEvenRow = True
        Me.trlsDuesKinds.OptionsView.EnableAppearanceOddRow = True
        Me.trlsDuesKinds.OptionsView.ShowCheckBoxes = True
        Me.trlsDuesKinds.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.trlsDuesKinds.Size = New System.Drawing.Size(540, 302)
        Me.trlsDuesKinds.TabIndex = 97
        '
        'trlscolDuesTypeId
        '
        Me.trlscolDuesTypeId.Caption = "نوع"
        Me.trlscolDuesTypeId.FieldName = "DuesTypeId"
        Me.trlscolDuesTypeId.Name = "trlscolDuesTypeId"
        '
        'trlscolDuesKindId
        '
        Me.trlscolDuesKindId.Caption = "نوع"
        Me.trlscolDuesKindId.FieldName = "DuesKindId"
        Me.trlscolDuesKindId.Name = "trlscolDuesKindId"
        '
        'trlsColDuesTitle
        '
        Me.trlsColDuesTitle.Caption = "شرح"
        Me.trlsColDuesTitle.FieldName = "DuesTitle"
        Me.trlsColDuesTitle.MinWidth = 52
        Me.trlsColDuesTitle.Name = "trlsColDuesTitle"
        Me.trlsColDuesTitle.Visible = True
        Me.trlsColDuesTitle.VisibleIndex = 0
        Me.trlsColDuesTitle.Width = 449
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'btnDeSelectAllDuesTypes
        '
        Me.btnDeSelectAllDuesTypes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeSelectAllDuesTypes.Image = CType(resources.GetObject("btnDeSelectAllDuesTypes.Image"), System.Drawing.Image)
        Me.btnDeSelectAllDuesTypes.Location = New System.Drawing.Point(4, 310)
        Me.btnDeSelectAllDuesTypes.Name = "btnDeSelectAllDuesTypes"
        Me.btnDeSelectAllDuesTypes.Size = New System.Drawing.Size(268, 38)
        Me.btnDeSelectAllDuesTypes.StyleController = Me.LayoutControl3
        Me.btnDeSelectAllDuesTypes.TabIndex = 94
        Me.btnDeSelectAllDuesTypes.Text = "تایید همه"
        '
        'btnSelectAllDuesTypes
        '
        Me.btnSelectAllDuesTypes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAllDuesTypes.Image = CType(resources.GetObject("btnSelectAllDuesTypes.Image"), System.Drawing.Image)
        Me.btnSelectAllDuesTypes.Location = New System.Drawing.Point(276, 310)
        Me.btnSelectAllDuesTypes.Name = "btnSelectAllDuesTypes"
        Me.btnSelectAllDuesTypes.Size = New System.Drawing.Size(268, 38)
        Me.btnSelectAllDuesTypes.StyleController = Me.LayoutControl3
        Me.btnSelectAllDuesTypes.TabIndex = 93
        Me.btnSelectAllDuesTypes.Text = "حذف انتخابها"
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlItem19, Me.LayoutControlItem5})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "Root"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(548, 352)
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnSelectAllDuesTypes
        Me.LayoutControlItem10.Location = New System.Drawing.Point(272, 306)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(272, 42)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.btnDeSelectAllDuesTypes
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 306)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(272, 42)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.trlsDuesKinds
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(544, 306)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'FlyoutPanel2
        '
        Me.FlyoutPanel2.Controls.Add(Me.lblMessageParentIsSelected)
        Me.FlyoutPanel2.Location = New System.Drawing.Point(11, 134)
        Me.FlyoutPanel2.Name = "FlyoutPanel2"
        Me.FlyoutPanel2.Options.AnchorType = DevExpress.Utils.Win.PopupToolWindowAnchor.Bottom
        Me.FlyoutPanel2.Options.CloseOnOuterClick = True
        Me.FlyoutPanel2.OwnerControl = Me.trlsDuesKinds
        Me.FlyoutPanel2.Size = New System.Drawing.Size(272, 65)
        Me.FlyoutPanel2.TabIndex = 97
        '
        'lblMessageParentIsSelected
        '
        Me.lblMessageParentIsSelected.Appearance.Font = New System.Drawing.Font("B Nazanin", 12.0!)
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
        Me.lblMessageParentIsSelected.Text = "شما در حال انتخاب والدین هستید که این باعث انتخاب تمامی زیردسته های آن خواهد شد"
        '
        'MultiDuesKindSelector
        '
        Me.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.FlyoutPanel2)
        Me.Controls.Add(Me.PopupContainerControlSelectedDues)
        Me.Controls.Add(Me.PopupContainerEditSelectedDues)
        Me.MinimumSize = New System.Drawing.Size(0, 28)
        Me.Name = "MultiDuesKindSelector"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(300, 28)
        CType(Me.PopupContainerEditSelectedDues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerControlSelectedDues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControlSelectedDues.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.trlsDuesKinds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PopupContainerEditSelectedDues As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents PopupContainerControlSelectedDues As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents trlsDuesKinds As DevExpress.XtraTreeList.TreeList
    Friend WithEvents trlscolDuesTypeId As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlscolDuesKindId As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents trlsColDuesTitle As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnDeSelectAllDuesTypes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectAllDuesTypes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FlyoutPanel2 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMessageParentIsSelected As DevExpress.XtraEditors.LabelControl

End Class
