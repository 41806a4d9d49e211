<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngCostPriceRange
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngCostPriceRange))
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.grdCostPriceRanges = New DevExpress.XtraGrid.GridControl()
        Me.GridViewCostPriceRanges = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostKindId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubtractionItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CostKindSelector1 = New Zenrerix.CostKindSelector()
        CType(Me.grdCostPriceRanges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewCostPriceRanges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(432, 420)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(121, 36)
        Me.btnSaveChanges.TabIndex = 9
        Me.btnSaveChanges.Text = "...ذخیره ت&غییرات¸"
        '
        'grdCostPriceRanges
        '
        Me.grdCostPriceRanges.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCostPriceRanges.EmbeddedNavigator.Buttons.Append.Hint = "تعریف مورد جدید"
        Me.grdCostPriceRanges.EmbeddedNavigator.Buttons.CancelEdit.Hint = "فسخ تغییرات"
        Me.grdCostPriceRanges.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش مورد جاری"
        Me.grdCostPriceRanges.EmbeddedNavigator.Buttons.EndEdit.Hint = "اعمال تغییرات"
        Me.grdCostPriceRanges.EmbeddedNavigator.Buttons.First.Hint = "اولین مورد"
        Me.grdCostPriceRanges.EmbeddedNavigator.Buttons.Last.Hint = "آخرین مورد"
        Me.grdCostPriceRanges.EmbeddedNavigator.Buttons.Next.Hint = "مورد بعدی"
        Me.grdCostPriceRanges.EmbeddedNavigator.Buttons.NextPage.Hint = "بعد 10 مورد"
        Me.grdCostPriceRanges.EmbeddedNavigator.Buttons.Prev.Hint = "مورد قبلی"
        Me.grdCostPriceRanges.EmbeddedNavigator.Buttons.PrevPage.Hint = "قبل 10 مورد"
        Me.grdCostPriceRanges.EmbeddedNavigator.Buttons.Remove.Hint = "حذف مورد جاری"
        Me.grdCostPriceRanges.EmbeddedNavigator.TextStringFormat = "مورد {0} از {1}"
        Me.grdCostPriceRanges.Location = New System.Drawing.Point(12, 48)
        Me.grdCostPriceRanges.MainView = Me.GridViewCostPriceRanges
        Me.grdCostPriceRanges.Name = "grdCostPriceRanges"
        Me.grdCostPriceRanges.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.grdCostPriceRanges.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdCostPriceRanges.Size = New System.Drawing.Size(541, 356)
        Me.grdCostPriceRanges.TabIndex = 0
        Me.grdCostPriceRanges.UseEmbeddedNavigator = True
        Me.grdCostPriceRanges.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewCostPriceRanges})
        '
        'GridViewCostPriceRanges
        '
        Me.GridViewCostPriceRanges.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFrom, Me.colTo, Me.colAmount, Me.colCostKindId, Me.colSubtractionItem})
        Me.GridViewCostPriceRanges.GridControl = Me.grdCostPriceRanges
        Me.GridViewCostPriceRanges.Name = "GridViewCostPriceRanges"
        Me.GridViewCostPriceRanges.OptionsFind.FindNullPrompt = "عبارت مورد نظر را وارد کنید"
        Me.GridViewCostPriceRanges.OptionsFind.ShowCloseButton = False
        Me.GridViewCostPriceRanges.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewCostPriceRanges.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewCostPriceRanges.OptionsView.ShowGroupPanel = False
        Me.GridViewCostPriceRanges.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFrom, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colFrom
        '
        Me.colFrom.AppearanceCell.Options.UseTextOptions = True
        Me.colFrom.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colFrom.AppearanceHeader.Options.UseTextOptions = True
        Me.colFrom.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFrom.Caption = "از"
        Me.colFrom.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colFrom.FieldName = "RangeFrom"
        Me.colFrom.Name = "colFrom"
        Me.colFrom.Visible = True
        Me.colFrom.VisibleIndex = 0
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "n"
        Me.RepositoryItemTextEdit1.Mask.IgnoreMaskBlank = False
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Mask.ShowPlaceHolders = False
        Me.RepositoryItemTextEdit1.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colTo
        '
        Me.colTo.AppearanceCell.Options.UseTextOptions = True
        Me.colTo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTo.AppearanceHeader.Options.UseTextOptions = True
        Me.colTo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTo.Caption = "تا"
        Me.colTo.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colTo.FieldName = "RangeTo"
        Me.colTo.Name = "colTo"
        Me.colTo.Visible = True
        Me.colTo.VisibleIndex = 1
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "مقدار افزایش"
        Me.colAmount.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 2
        '
        'colCostKindId
        '
        Me.colCostKindId.FieldName = "CostKindId"
        Me.colCostKindId.Name = "colCostKindId"
        '
        'colSubtractionItem
        '
        Me.colSubtractionItem.AppearanceCell.Options.UseTextOptions = True
        Me.colSubtractionItem.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colSubtractionItem.AppearanceHeader.Options.UseTextOptions = True
        Me.colSubtractionItem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSubtractionItem.Caption = "معادل کاهش مقام"
        Me.colSubtractionItem.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colSubtractionItem.FieldName = "SubtractionItem"
        Me.colSubtractionItem.Name = "colSubtractionItem"
        Me.colSubtractionItem.Visible = True
        Me.colSubtractionItem.VisibleIndex = 3
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 420)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(109, 36)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "...ب&ستن¸"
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
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(291, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "اطلاعات با موفقیت ذخیره شد"
        '
        'CostKindSelector1
        '
        Me.CostKindSelector1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CostKindSelector1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CostKindSelector1.Appearance.Options.UseFont = True
        Me.CostKindSelector1.CanClear = False
        Me.CostKindSelector1.CanManage = False
        Me.CostKindSelector1.EditValue = 0
        Me.CostKindSelector1.Location = New System.Drawing.Point(12, 13)
        Me.CostKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.CostKindSelector1.Name = "CostKindSelector1"
        Me.CostKindSelector1.ReadOnly = True
        Me.CostKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CostKindSelector1.Size = New System.Drawing.Size(541, 28)
        Me.CostKindSelector1.TabIndex = 92
        '
        'mngCostPriceRange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(565, 462)
        Me.Controls.Add(Me.CostKindSelector1)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdCostPriceRanges)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mngCostPriceRange"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مدیریت دامنه های اضافه شدن هزینه"
        CType(Me.grdCostPriceRanges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewCostPriceRanges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdCostPriceRanges As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewCostPriceRanges As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostKindId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CostKindSelector1 As Zenrerix.CostKindSelector
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colSubtractionItem As DevExpress.XtraGrid.Columns.GridColumn
End Class
