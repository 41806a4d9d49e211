<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngContractTypes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngContractTypes))
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.grdContractTypes = New DevExpress.XtraGrid.GridControl()
        Me.GridViewContractTypes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMandatory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHaveReminder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostKindId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditCostKinds = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostKindCostTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostKindTopGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostKindGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostKindTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnDocuments = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdContractTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewContractTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditCostKinds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(10, 470)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(120, 36)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "بستن"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btnSaveChanges.Appearance.Options.UseFont = True
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(810, 470)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(120, 36)
        Me.btnSaveChanges.TabIndex = 1
        Me.btnSaveChanges.Text = "ثبت تغییرات"
        '
        'grdContractTypes
        '
        Me.grdContractTypes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdContractTypes.EmbeddedNavigator.Buttons.Append.Hint = "جدید"
        Me.grdContractTypes.EmbeddedNavigator.Buttons.CancelEdit.Hint = "انصراف از تغییرات"
        Me.grdContractTypes.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdContractTypes.EmbeddedNavigator.Buttons.EndEdit.Hint = "اتمام ویرایش"
        Me.grdContractTypes.EmbeddedNavigator.Buttons.First.Hint = "اولین سطر"
        Me.grdContractTypes.EmbeddedNavigator.Buttons.Last.Hint = "آخرین سطر"
        Me.grdContractTypes.EmbeddedNavigator.Buttons.Next.Hint = "سطر بعدی"
        Me.grdContractTypes.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.grdContractTypes.EmbeddedNavigator.Buttons.Prev.Hint = "سطر قبلی"
        Me.grdContractTypes.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.grdContractTypes.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdContractTypes.EmbeddedNavigator.TextStringFormat = "{0} از {1}"
        Me.grdContractTypes.Location = New System.Drawing.Point(10, 12)
        Me.grdContractTypes.MainView = Me.GridViewContractTypes
        Me.grdContractTypes.Name = "grdContractTypes"
        Me.grdContractTypes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEditCostKinds})
        Me.grdContractTypes.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdContractTypes.Size = New System.Drawing.Size(920, 452)
        Me.grdContractTypes.TabIndex = 0
        Me.grdContractTypes.UseEmbeddedNavigator = True
        Me.grdContractTypes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewContractTypes})
        '
        'GridViewContractTypes
        '
        Me.GridViewContractTypes.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridViewContractTypes.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridViewContractTypes.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewContractTypes.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewContractTypes.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridViewContractTypes.Appearance.Row.Options.UseFont = True
        Me.GridViewContractTypes.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridViewContractTypes.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewContractTypes.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridViewContractTypes.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewContractTypes.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridViewContractTypes.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewContractTypes.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridViewContractTypes.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridViewContractTypes.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewContractTypes.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewContractTypes.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridViewContractTypes.AppearancePrint.Row.Options.UseFont = True
        Me.GridViewContractTypes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colMandatory, Me.colHaveReminder, Me.colTitle, Me.colCostKindId})
        Me.GridViewContractTypes.GridControl = Me.grdContractTypes
        Me.GridViewContractTypes.Name = "GridViewContractTypes"
        Me.GridViewContractTypes.OptionsFind.AlwaysVisible = True
        Me.GridViewContractTypes.OptionsFind.FindNullPrompt = "مقداری برای جستن وارد نمایید..."
        Me.GridViewContractTypes.OptionsFind.ShowCloseButton = False
        Me.GridViewContractTypes.OptionsNavigation.AutoFocusNewRow = True
        Me.GridViewContractTypes.OptionsPrint.PrintFilterInfo = True
        Me.GridViewContractTypes.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewContractTypes.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewContractTypes.OptionsView.ShowGroupedColumns = True
        Me.GridViewContractTypes.OptionsView.ShowGroupPanel = False
        '
        'colId
        '
        Me.colId.AppearanceCell.Font = New System.Drawing.Font("B Yekan+", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.colId.Caption = "Id"
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        '
        'colMandatory
        '
        Me.colMandatory.AppearanceCell.Options.UseTextOptions = True
        Me.colMandatory.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colMandatory.AppearanceHeader.Options.UseTextOptions = True
        Me.colMandatory.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMandatory.Caption = "دارای اعتبار"
        Me.colMandatory.FieldName = "Mandatory"
        Me.colMandatory.Name = "colMandatory"
        Me.colMandatory.OptionsFilter.AllowFilter = False
        Me.colMandatory.Visible = True
        Me.colMandatory.VisibleIndex = 1
        Me.colMandatory.Width = 118
        '
        'colHaveReminder
        '
        Me.colHaveReminder.AppearanceCell.Options.UseTextOptions = True
        Me.colHaveReminder.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colHaveReminder.AppearanceHeader.Options.UseTextOptions = True
        Me.colHaveReminder.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHaveReminder.Caption = "دارای یاد آور"
        Me.colHaveReminder.FieldName = "HaveReminder"
        Me.colHaveReminder.Name = "colHaveReminder"
        Me.colHaveReminder.OptionsFilter.AllowFilter = False
        Me.colHaveReminder.Visible = True
        Me.colHaveReminder.VisibleIndex = 2
        Me.colHaveReminder.Width = 139
        '
        'colTitle
        '
        Me.colTitle.AppearanceCell.Font = New System.Drawing.Font("B Yekan+", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.colTitle.AppearanceCell.Options.UseTextOptions = True
        Me.colTitle.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.colTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTitle.Caption = "عنوان"
        Me.colTitle.FieldName = "Title"
        Me.colTitle.Name = "colTitle"
        Me.colTitle.OptionsFilter.AllowFilter = False
        Me.colTitle.Visible = True
        Me.colTitle.VisibleIndex = 0
        Me.colTitle.Width = 278
        '
        'colCostKindId
        '
        Me.colCostKindId.Caption = "نوع هزینه"
        Me.colCostKindId.ColumnEdit = Me.RepositoryItemSearchLookUpEditCostKinds
        Me.colCostKindId.FieldName = "CostKindId"
        Me.colCostKindId.Name = "colCostKindId"
        Me.colCostKindId.Visible = True
        Me.colCostKindId.VisibleIndex = 3
        Me.colCostKindId.Width = 325
        '
        'RepositoryItemSearchLookUpEditCostKinds
        '
        Me.RepositoryItemSearchLookUpEditCostKinds.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditCostKinds.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditCostKinds.DisplayMember = "Title"
        Me.RepositoryItemSearchLookUpEditCostKinds.Name = "RepositoryItemSearchLookUpEditCostKinds"
        Me.RepositoryItemSearchLookUpEditCostKinds.NullText = ""
        Me.RepositoryItemSearchLookUpEditCostKinds.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1})
        Me.RepositoryItemSearchLookUpEditCostKinds.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditCostKinds.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("مالی", CType(1, Object), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("غیرمالی", CType(2, Object), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("تخصیص بودجه", CType(3, Object), -1)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colCostKindCostTypeId, Me.colCostKindTopGroup, Me.colCostKindGroup, Me.colCostKindTitle})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.FieldName = "Id"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'colCostKindCostTypeId
        '
        Me.colCostKindCostTypeId.Caption = "نوع هزینه"
        Me.colCostKindCostTypeId.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.colCostKindCostTypeId.FieldName = "CostTypeId"
        Me.colCostKindCostTypeId.Name = "colCostKindCostTypeId"
        Me.colCostKindCostTypeId.Visible = True
        Me.colCostKindCostTypeId.VisibleIndex = 0
        '
        'colCostKindTopGroup
        '
        Me.colCostKindTopGroup.Caption = "گروه بالا"
        Me.colCostKindTopGroup.FieldName = "TopGroup"
        Me.colCostKindTopGroup.Name = "colCostKindTopGroup"
        Me.colCostKindTopGroup.Visible = True
        Me.colCostKindTopGroup.VisibleIndex = 1
        '
        'colCostKindGroup
        '
        Me.colCostKindGroup.Caption = "گروه"
        Me.colCostKindGroup.FieldName = "Groups"
        Me.colCostKindGroup.Name = "colCostKindGroup"
        Me.colCostKindGroup.Visible = True
        Me.colCostKindGroup.VisibleIndex = 2
        '
        'colCostKindTitle
        '
        Me.colCostKindTitle.Caption = "عنوان"
        Me.colCostKindTitle.FieldName = "Title"
        Me.colCostKindTitle.Name = "colCostKindTitle"
        Me.colCostKindTitle.Visible = True
        Me.colCostKindTitle.VisibleIndex = 3
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(684, 470)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(120, 36)
        Me.btnPrint.TabIndex = 24
        Me.btnPrint.Text = "چاپ گزارش"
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
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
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
        Me.LabelControl1.Text = "ثبت تغییرات با موفقیت انجام شد"
        '
        'btnDocuments
        '
        Me.btnDocuments.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDocuments.Appearance.Options.UseTextOptions = True
        Me.btnDocuments.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDocuments.Image = CType(resources.GetObject("btnDocuments.Image"), System.Drawing.Image)
        Me.btnDocuments.Location = New System.Drawing.Point(580, 470)
        Me.btnDocuments.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDocuments.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDocuments.Name = "btnDocuments"
        Me.btnDocuments.Size = New System.Drawing.Size(99, 36)
        Me.btnDocuments.TabIndex = 95
        Me.btnDocuments.Text = "اسناد مرتبط"
        Me.btnDocuments.ToolTip = "سند مرتبط با قرارداد"
        '
        'mngContractTypes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(942, 518)
        Me.Controls.Add(Me.btnDocuments)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.grdContractTypes)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(900, 550)
        Me.Name = "mngContractTypes"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مدیریت انواع قرارداد"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdContractTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewContractTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditCostKinds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdContractTypes As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewContractTypes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colMandatory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaveReminder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostKindId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RepositoryItemSearchLookUpEditCostKinds As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostKindCostTypeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostKindTopGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostKindGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostKindTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDocuments As DevExpress.XtraEditors.SimpleButton
End Class
