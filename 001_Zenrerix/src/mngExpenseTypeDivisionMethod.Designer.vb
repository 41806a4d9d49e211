<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngExpenseTypeDivisionMethod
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
        Me.lblCostKind = New DevExpress.XtraEditors.LabelControl()
        Me.txtCostKind = New DevExpress.XtraEditors.TextEdit()
        Me.lblGroup = New DevExpress.XtraEditors.LabelControl()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.grdMethod = New DevExpress.XtraGrid.GridControl()
        Me.GridViewMethod = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMetrazh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPerson = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonStage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSpecifiedUnits = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtCostKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCostKind
        '
        Me.lblCostKind.Location = New System.Drawing.Point(560, 15)
        Me.lblCostKind.Name = "lblCostKind"
        Me.lblCostKind.Size = New System.Drawing.Size(60, 16)
        Me.lblCostKind.TabIndex = 0
        Me.lblCostKind.Text = "نوع هزینه:"
        '
        'txtCostKind
        '
        Me.txtCostKind.Location = New System.Drawing.Point(12, 12)
        Me.txtCostKind.Name = "txtCostKind"
        Me.txtCostKind.Properties.ReadOnly = True
        Me.txtCostKind.Size = New System.Drawing.Size(540, 22)
        Me.txtCostKind.TabIndex = 1
        '
        'lblGroup
        '
        Me.lblGroup.Location = New System.Drawing.Point(560, 47)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Size = New System.Drawing.Size(60, 16)
        Me.lblGroup.TabIndex = 2
        Me.lblGroup.Text = "گروه:"
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(12, 42)
        Me.GroupSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupSelector1.Size = New System.Drawing.Size(540, 28)
        Me.GroupSelector1.TabIndex = 3
        '
        'grdMethod
        '
        Me.grdMethod.Location = New System.Drawing.Point(12, 80)
        Me.grdMethod.MainView = Me.GridViewMethod
        Me.grdMethod.Name = "grdMethod"
        Me.grdMethod.Size = New System.Drawing.Size(608, 130)
        Me.grdMethod.TabIndex = 4
        Me.grdMethod.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewMethod})
        '
        'GridViewMethod
        '
        Me.GridViewMethod.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnits, Me.colUnitCount, Me.colMetrazh, Me.colPerson, Me.colStage, Me.colPersonStage})
        Me.GridViewMethod.GridControl = Me.grdMethod
        Me.GridViewMethod.Name = "GridViewMethod"
        Me.GridViewMethod.OptionsView.ShowGroupPanel = False
        Me.GridViewMethod.OptionsView.ShowIndicator = False
        '
        'colUnits
        '
        Me.colUnits.Caption = "واحدها"
        Me.colUnits.FieldName = "Units"
        Me.colUnits.Name = "colUnits"
        Me.colUnits.OptionsColumn.AllowEdit = False
        Me.colUnits.Visible = True
        Me.colUnits.VisibleIndex = 0
        '
        'colUnitCount
        '
        Me.colUnitCount.Caption = "% تعداد واحد"
        Me.colUnitCount.FieldName = "UnitCount"
        Me.colUnitCount.Name = "colUnitCount"
        Me.colUnitCount.Visible = True
        Me.colUnitCount.VisibleIndex = 1
        '
        'colMetrazh
        '
        Me.colMetrazh.Caption = "% متراژ"
        Me.colMetrazh.FieldName = "Metrazh"
        Me.colMetrazh.Name = "colMetrazh"
        Me.colMetrazh.Visible = True
        Me.colMetrazh.VisibleIndex = 2
        '
        'colPerson
        '
        Me.colPerson.Caption = "% تعداد نفرات"
        Me.colPerson.FieldName = "Person"
        Me.colPerson.Name = "colPerson"
        Me.colPerson.Visible = True
        Me.colPerson.VisibleIndex = 3
        '
        'colStage
        '
        Me.colStage.Caption = "% طبقه"
        Me.colStage.FieldName = "Stage"
        Me.colStage.Name = "colStage"
        Me.colStage.Visible = True
        Me.colStage.VisibleIndex = 4
        '
        'colPersonStage
        '
        Me.colPersonStage.Caption = "% نفر و طبقه"
        Me.colPersonStage.FieldName = "PersonStage"
        Me.colPersonStage.Name = "colPersonStage"
        Me.colPersonStage.Visible = True
        Me.colPersonStage.VisibleIndex = 5
        '
        'btnSpecifiedUnits
        '
        Me.btnSpecifiedUnits.Location = New System.Drawing.Point(460, 220)
        Me.btnSpecifiedUnits.Name = "btnSpecifiedUnits"
        Me.btnSpecifiedUnits.Size = New System.Drawing.Size(160, 30)
        Me.btnSpecifiedUnits.TabIndex = 5
        Me.btnSpecifiedUnits.Text = "واحدهای تعیین شده"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(118, 220)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 30)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "ذخیره"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(12, 220)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 30)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "بستن"
        '
        'mngExpenseTypeDivisionMethod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(632, 262)
        Me.Controls.Add(Me.lblCostKind)
        Me.Controls.Add(Me.txtCostKind)
        Me.Controls.Add(Me.lblGroup)
        Me.Controls.Add(Me.GroupSelector1)
        Me.Controls.Add(Me.grdMethod)
        Me.Controls.Add(Me.btnSpecifiedUnits)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mngExpenseTypeDivisionMethod"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "نحوه تقسیم هزینه"
        CType(Me.txtCostKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewMethod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCostKind As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCostKind As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblGroup As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupSelector1 As Zenrerix.GroupSelector
    Friend WithEvents grdMethod As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewMethod As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnits As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMetrazh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPerson As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonStage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSpecifiedUnits As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
End Class
