Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnitSelector
    Inherits DevExpress.XtraEditors.XtraUserControl

    'XtraUserControl overrides dispose to clean up the component list.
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
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.SearchLookUpEditUnits = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridViewUnitsSideBar = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grdcolGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolIsEmpty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.SearchLookUpEditUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewUnitsSideBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.SearchLookUpEditUnits)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(232, 28)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'SearchLookUpEditUnits
        '
        Me.SearchLookUpEditUnits.Location = New System.Drawing.Point(0, 0)
        Me.SearchLookUpEditUnits.Margin = New System.Windows.Forms.Padding(0)
        Me.SearchLookUpEditUnits.Name = "SearchLookUpEditUnits"
        Me.SearchLookUpEditUnits.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SearchLookUpEditUnits.Properties.Appearance.Options.UseFont = True
        Me.SearchLookUpEditUnits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchLookUpEditUnits.Properties.NullText = "Select a unit"
        Me.SearchLookUpEditUnits.Properties.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.SearchLookUpEditUnits.Properties.ValueMember = "UnitID"
        Me.SearchLookUpEditUnits.Properties.View = Me.GridViewUnitsSideBar
        Me.SearchLookUpEditUnits.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SearchLookUpEditUnits.Size = New System.Drawing.Size(232, 28)
        Me.SearchLookUpEditUnits.StyleController = Me.LayoutControl1
        Me.SearchLookUpEditUnits.TabIndex = 84
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GridViewUnitsSideBar
        '
        Me.GridViewUnitsSideBar.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.grdcolGroup, Me.grdcolUnit, Me.grdcolIsEmpty})
        Me.GridViewUnitsSideBar.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewUnitsSideBar.Name = "GridViewUnitsSideBar"
        Me.GridViewUnitsSideBar.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewUnitsSideBar.OptionsView.ShowGroupPanel = False
        Me.GridViewUnitsSideBar.OptionsView.ShowIndicator = False
        '
        'grdcolGroup
        '
        Me.grdcolGroup.Caption = "Group"
        Me.grdcolGroup.FieldName = My.Resources.DbColumns.Group.GroupName
        Me.grdcolGroup.Name = "grdcolGroup"
        Me.grdcolGroup.Visible = True
        Me.grdcolGroup.VisibleIndex = 0
        '
        'grdcolUnit
        '
        Me.grdcolUnit.Caption = "Unit"
        Me.grdcolUnit.FieldName = My.Resources.DbColumns.Unit.UnitName
        Me.grdcolUnit.Name = "grdcolUnit"
        Me.grdcolUnit.Visible = True
        Me.grdcolUnit.VisibleIndex = 1
        '
        'grdcolIsEmpty
        '
        Me.grdcolIsEmpty.Caption = "Empty"
        Me.grdcolIsEmpty.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.grdcolIsEmpty.FieldName = My.Resources.DbColumns.Unit.IsEmpty
        Me.grdcolIsEmpty.Name = "grdcolIsEmpty"
        Me.grdcolIsEmpty.Visible = True
        Me.grdcolIsEmpty.VisibleIndex = 2
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(232, 28)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.SearchLookUpEditUnits
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(232, 28)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'UnitSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.LayoutControl1)
        Me.MinimumSize = New System.Drawing.Size(0, 28)
        Me.Name = "UnitSelector"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(232, 28)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.SearchLookUpEditUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewUnitsSideBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SearchLookUpEditUnits As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridViewUnitsSideBar As GridView
    Friend WithEvents grdcolGroup As GridColumn
    Friend WithEvents grdcolUnit As GridColumn
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemCheckEdit1 As RepositoryItemCheckEdit
    Friend WithEvents grdcolIsEmpty As GridColumn
End Class
