<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngZaribTabaghat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngZaribTabaghat))
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.grdZaribTabaghat = New DevExpress.XtraGrid.GridControl()
        Me.GridViewCoStages = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colStageNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStageValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        CType(Me.grdZaribTabaghat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewCoStages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(205, 420)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(121, 36)
        Me.btnSaveChanges.TabIndex = 9
        Me.btnSaveChanges.Text = "ثبت تغییرات"
        '
        'grdZaribTabaghat
        '
        Me.grdZaribTabaghat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.Append.Hint = "افزودن"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو تغییرات"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.EndEdit.Hint = "اعمال تغییرات"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.First.Hint = "فیلترها"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.Last.Hint = "مرتبسازي"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.Next.Hint = "رکورد بعد"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.NextPage.Hint = "سرگروه بعد"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.Prev.Hint = "رکورد قبل"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.PrevPage.Hint = "سرگروه قبل"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdZaribTabaghat.EmbeddedNavigator.TextStringFormat = "{0} از {1}"
        Me.grdZaribTabaghat.Enabled = False
        Me.grdZaribTabaghat.Location = New System.Drawing.Point(12, 48)
        Me.grdZaribTabaghat.MainView = Me.GridViewCoStages
        Me.grdZaribTabaghat.Name = "grdZaribTabaghat"
        Me.grdZaribTabaghat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdZaribTabaghat.Size = New System.Drawing.Size(314, 356)
        Me.grdZaribTabaghat.TabIndex = 0
        Me.grdZaribTabaghat.UseEmbeddedNavigator = True
        Me.grdZaribTabaghat.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewCoStages})
        '
        'GridViewCoStages
        '
        Me.GridViewCoStages.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colStageNO, Me.colStageValue, Me.colGroupID})
        Me.GridViewCoStages.GridControl = Me.grdZaribTabaghat
        Me.GridViewCoStages.Name = "GridViewCoStages"
        Me.GridViewCoStages.OptionsFind.AlwaysVisible = True
        Me.GridViewCoStages.OptionsFind.FindNullPrompt = "جستجو..."
        Me.GridViewCoStages.OptionsFind.ShowCloseButton = False
        Me.GridViewCoStages.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewCoStages.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewCoStages.OptionsView.ShowGroupPanel = False
        Me.GridViewCoStages.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colStageNO, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colStageNO
        '
        Me.colStageNO.AppearanceCell.Options.UseTextOptions = True
        Me.colStageNO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStageNO.AppearanceHeader.Options.UseTextOptions = True
        Me.colStageNO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStageNO.Caption = "مرحله"
        Me.colStageNO.FieldName = "StageNo"
        Me.colStageNO.Name = "colStageNO"
        Me.colStageNO.Visible = True
        Me.colStageNO.VisibleIndex = 0
        '
        'colStageValue
        '
        Me.colStageValue.AppearanceCell.Options.UseTextOptions = True
        Me.colStageValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStageValue.AppearanceHeader.Options.UseTextOptions = True
        Me.colStageValue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStageValue.Caption = "ضریب"
        Me.colStageValue.FieldName = "StageValue"
        Me.colStageValue.Name = "colStageValue"
        Me.colStageValue.Visible = True
        Me.colStageValue.VisibleIndex = 1
        '
        'colGroupID
        '
        Me.colGroupID.FieldName = "GroupID"
        Me.colGroupID.Name = "colGroupID"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 420)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(109, 36)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "انصراف"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(310, 15)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl21.TabIndex = 27
        Me.LabelControl21.Text = "گروه"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(21, 197)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 91
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(291, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "ثبت تغییرات با موفقیت انجام شد"
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(12, 9)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(294, 28)
        Me.GroupSelector1.TabIndex = 92
        '
        'mngZaribTabaghat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(338, 462)
        Me.Controls.Add(Me.GroupSelector1)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdZaribTabaghat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mngZaribTabaghat"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ضرایب مراحل پرداخت"
        CType(Me.grdZaribTabaghat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewCoStages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdZaribTabaghat As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewCoStages As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colStageNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStageValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupSelector1 As Zenrerix.GroupSelector
End Class
