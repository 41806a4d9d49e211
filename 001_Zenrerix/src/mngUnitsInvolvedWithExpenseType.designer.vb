<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngUnitsInvolvedWithExpenseType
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngUnitsInvolvedWithExpenseType))
        Me.btnDeselectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.grdUnits = New DevExpress.XtraGrid.GridControl()
        Me.grdviewUnit = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colstage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMetraj = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsEmpty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoCharge = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtExpenseTitle = New DevExpress.XtraEditors.TextEdit()
        CType(Me.grdUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpenseTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeselectAll.Location = New System.Drawing.Point(350, 365)
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Size = New System.Drawing.Size(109, 30)
        Me.btnDeselectAll.TabIndex = 4
        Me.btnDeselectAll.Text = "برداشتن انتخاب"
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Location = New System.Drawing.Point(465, 365)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(109, 30)
        Me.btnSelectAll.TabIndex = 3
        Me.btnSelectAll.Text = "انتخاب همه"
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(9, 414)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(109, 36)
        Me.btnBack.TabIndex = 5
        Me.btnBack.Text = "بازگشت"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(456, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(117, 13)
        Me.LabelControl2.TabIndex = 21
        Me.LabelControl2.Text = "واحد های دخیل در امرهزینه :"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(465, 414)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(109, 36)
        Me.btnSave.TabIndex = 43
        Me.btnSave.Text = "ثبت تغییرات"
        '
        'grdUnits
        '
        Me.grdUnits.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdUnits.EmbeddedNavigator.Buttons.Append.Hint = "جدید"
        Me.grdUnits.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdUnits.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو تغییرات"
        Me.grdUnits.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdUnits.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdUnits.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdUnits.EmbeddedNavigator.Buttons.EndEdit.Hint = "اعمال تغییرات"
        Me.grdUnits.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdUnits.EmbeddedNavigator.Buttons.First.Hint = "رکورد اول"
        Me.grdUnits.EmbeddedNavigator.Buttons.Last.Hint = "رکورد آخر"
        Me.grdUnits.EmbeddedNavigator.Buttons.Next.Hint = "رکورد بعدی"
        Me.grdUnits.EmbeddedNavigator.Buttons.NextPage.Hint = "بعدی (صفحه ای)"
        Me.grdUnits.EmbeddedNavigator.Buttons.Prev.Hint = "رکورد قبلی"
        Me.grdUnits.EmbeddedNavigator.Buttons.PrevPage.Hint = "قبلی (صفحه ای)"
        Me.grdUnits.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdUnits.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdUnits.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdUnits.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdUnits.Location = New System.Drawing.Point(9, 36)
        Me.grdUnits.MainView = Me.grdviewUnit
        Me.grdUnits.Name = "grdUnits"
        Me.grdUnits.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdUnits.Size = New System.Drawing.Size(565, 323)
        Me.grdUnits.TabIndex = 44
        Me.grdUnits.UseEmbeddedNavigator = True
        Me.grdUnits.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewUnit})
        '
        'grdviewUnit
        '
        Me.grdviewUnit.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewUnit.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewUnit.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewUnit.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewUnit.AppearancePrint.Row.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewUnit.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewUnit.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGroupID, Me.colUnitID, Me.colstage, Me.colMetraj, Me.colIsEmpty, Me.colNoCharge, Me.colId})
        Me.grdviewUnit.GridControl = Me.grdUnits
        Me.grdviewUnit.Name = "grdviewUnit"
        Me.grdviewUnit.OptionsFind.AlwaysVisible = True
        Me.grdviewUnit.OptionsFind.FindNullPrompt = "جستجو ..."
        Me.grdviewUnit.OptionsFind.ShowCloseButton = False
        Me.grdviewUnit.OptionsSelection.MultiSelect = True
        Me.grdviewUnit.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.grdviewUnit.OptionsView.ColumnAutoWidth = False
        Me.grdviewUnit.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewUnit.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewUnit.OptionsView.ShowGroupPanel = False
        '
        'colGroupID
        '
        Me.colGroupID.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroupID.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupID.Caption = "گروه"
        Me.colGroupID.FieldName = "UnitgroupTitle"
        Me.colGroupID.Name = "colGroupID"
        Me.colGroupID.OptionsColumn.AllowEdit = False
        Me.colGroupID.OptionsColumn.AllowFocus = False
        Me.colGroupID.OptionsColumn.ReadOnly = True
        Me.colGroupID.Visible = True
        Me.colGroupID.VisibleIndex = 1
        Me.colGroupID.Width = 82
        '
        'colUnitID
        '
        Me.colUnitID.AppearanceCell.Options.UseTextOptions = True
        Me.colUnitID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnitID.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitID.Caption = "شماره واحد"
        Me.colUnitID.FieldName = "UnitTitle"
        Me.colUnitID.Name = "colUnitID"
        Me.colUnitID.OptionsColumn.AllowEdit = False
        Me.colUnitID.OptionsColumn.AllowFocus = False
        Me.colUnitID.OptionsColumn.ReadOnly = True
        Me.colUnitID.Visible = True
        Me.colUnitID.VisibleIndex = 2
        Me.colUnitID.Width = 78
        '
        'colstage
        '
        Me.colstage.AppearanceCell.Options.UseTextOptions = True
        Me.colstage.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colstage.AppearanceHeader.Options.UseTextOptions = True
        Me.colstage.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colstage.Caption = "متراژ"
        Me.colstage.DisplayFormat.FormatString = "N2"
        Me.colstage.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colstage.FieldName = "Metraj"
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
        Me.colMetraj.Caption = "طبقه"
        Me.colMetraj.FieldName = "Stage"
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
        Me.colIsEmpty.Caption = "وضعیت واحد"
        Me.colIsEmpty.FieldName = "TenantStatusTitle"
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
        Me.colNoCharge.Caption = "بدون شارژ"
        Me.colNoCharge.FieldName = "NoCharge"
        Me.colNoCharge.Name = "colNoCharge"
        Me.colNoCharge.OptionsColumn.AllowEdit = False
        Me.colNoCharge.OptionsColumn.AllowFocus = False
        Me.colNoCharge.OptionsColumn.ReadOnly = True
        Me.colNoCharge.OptionsFilter.AllowFilter = False
        Me.colNoCharge.Visible = True
        Me.colNoCharge.VisibleIndex = 5
        Me.colNoCharge.Width = 74
        '
        'colId
        '
        Me.colId.Caption = "شماره واحد"
        Me.colId.FieldName = "UnitId"
        Me.colId.Name = "colId"
        '
        'txtExpenseTitle
        '
        Me.txtExpenseTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtExpenseTitle.EditValue = ""
        Me.txtExpenseTitle.Location = New System.Drawing.Point(9, 2)
        Me.txtExpenseTitle.Name = "txtExpenseTitle"
        Me.txtExpenseTitle.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txtExpenseTitle.Properties.Appearance.Options.UseFont = True
        Me.txtExpenseTitle.Properties.Appearance.Options.UseTextOptions = True
        Me.txtExpenseTitle.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtExpenseTitle.Properties.MaxLength = 20
        Me.txtExpenseTitle.Properties.ReadOnly = True
        Me.txtExpenseTitle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtExpenseTitle.Size = New System.Drawing.Size(441, 28)
        Me.txtExpenseTitle.TabIndex = 47
        '
        'mngUnitsInvolvedWithExpenseType
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(585, 462)
        Me.Controls.Add(Me.txtExpenseTitle)
        Me.Controls.Add(Me.grdUnits)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnDeselectAll)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(70, 400)
        Me.Name = "mngUnitsInvolvedWithExpenseType"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "افزودن واحدهای دارای هزینه مشترک"
        CType(Me.grdUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExpenseTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSelectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDeselectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdUnits As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewUnit As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colstage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMetraj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsEmpty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoCharge As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtExpenseTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
End Class
