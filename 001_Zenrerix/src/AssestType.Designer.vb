<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AssestType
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AssestType))
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.grdPersonsAssets = New DevExpress.XtraGrid.GridControl()
        Me.GridViewPersonsAssets = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPersonsAssetsTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.grdGroupAssets = New DevExpress.XtraGrid.GridControl()
        Me.GridViewGroupAssets = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grdcolGroupAssetTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupAssetTopGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupAssetGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.grdUnitAssets = New DevExpress.XtraGrid.GridControl()
        Me.GridViewUnitAssets = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grdcolUnitAssetTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdUnitAssetTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.grdPersonsAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewPersonsAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.grdGroupAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewGroupAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.grdUnitAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewUnitAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(423, 510)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(121, 36)
        Me.btnSaveChanges.TabIndex = 9
        Me.btnSaveChanges.Text = "ذخیره تغییرات"
        '
        'grdPersonsAssets
        '
        Me.grdPersonsAssets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdPersonsAssets.EmbeddedNavigator.Buttons.Append.Hint = "جدید"
        Me.grdPersonsAssets.EmbeddedNavigator.Buttons.CancelEdit.Hint = "خروج بدون ذخیره سازی"
        Me.grdPersonsAssets.EmbeddedNavigator.Buttons.Edit.Hint = "اصلاح"
        Me.grdPersonsAssets.EmbeddedNavigator.Buttons.EndEdit.Hint = "ذخیره سازی"
        Me.grdPersonsAssets.EmbeddedNavigator.Buttons.First.Hint = "اولین رکورد"
        Me.grdPersonsAssets.EmbeddedNavigator.Buttons.Last.Hint = "آخرین رکور"
        Me.grdPersonsAssets.EmbeddedNavigator.Buttons.Next.Hint = "رکورد بعدی"
        Me.grdPersonsAssets.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعد"
        Me.grdPersonsAssets.EmbeddedNavigator.Buttons.Prev.Hint = "رکورد قبلی"
        Me.grdPersonsAssets.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبل"
        Me.grdPersonsAssets.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdPersonsAssets.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdPersonsAssets.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdPersonsAssets.Location = New System.Drawing.Point(0, 0)
        Me.grdPersonsAssets.MainView = Me.GridViewPersonsAssets
        Me.grdPersonsAssets.Name = "grdPersonsAssets"
        Me.grdPersonsAssets.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdPersonsAssets.Size = New System.Drawing.Size(526, 468)
        Me.grdPersonsAssets.TabIndex = 0
        Me.grdPersonsAssets.UseEmbeddedNavigator = True
        Me.grdPersonsAssets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewPersonsAssets})
        '
        'GridViewPersonsAssets
        '
        Me.GridViewPersonsAssets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPersonsAssetsTitle, Me.colID, Me.colComment2})
        Me.GridViewPersonsAssets.GridControl = Me.grdPersonsAssets
        Me.GridViewPersonsAssets.Name = "GridViewPersonsAssets"
        Me.GridViewPersonsAssets.OptionsFind.AlwaysVisible = True
        Me.GridViewPersonsAssets.OptionsFind.FindNullPrompt = "جستجو....."
        Me.GridViewPersonsAssets.OptionsFind.ShowCloseButton = False
        Me.GridViewPersonsAssets.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewPersonsAssets.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewPersonsAssets.OptionsView.ShowGroupPanel = False
        '
        'colPersonsAssetsTitle
        '
        Me.colPersonsAssetsTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonsAssetsTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonsAssetsTitle.Caption = "بستانکاران و بدهکاران"
        Me.colPersonsAssetsTitle.FieldName = "Title"
        Me.colPersonsAssetsTitle.Name = "colPersonsAssetsTitle"
        Me.colPersonsAssetsTitle.Visible = True
        Me.colPersonsAssetsTitle.VisibleIndex = 0
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colComment2
        '
        Me.colComment2.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment2.Caption = "توضیح"
        Me.colComment2.FieldName = "Comment"
        Me.colComment2.Name = "colComment2"
        Me.colComment2.Visible = True
        Me.colComment2.VisibleIndex = 1
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 510)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(109, 36)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "بستن"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage3
        Me.XtraTabControl1.Size = New System.Drawing.Size(532, 496)
        Me.XtraTabControl1.TabIndex = 10
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage2, Me.XtraTabPage1})
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.grdGroupAssets)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(526, 468)
        Me.XtraTabPage3.Text = "گروه های دارایی و عملیات"
        '
        'grdGroupAssets
        '
        Me.grdGroupAssets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdGroupAssets.EmbeddedNavigator.Buttons.Append.Hint = "جدید"
        Me.grdGroupAssets.EmbeddedNavigator.Buttons.CancelEdit.Hint = "خروج بدون ذخیره سازی"
        Me.grdGroupAssets.EmbeddedNavigator.Buttons.Edit.Hint = "اصلاح"
        Me.grdGroupAssets.EmbeddedNavigator.Buttons.EndEdit.Hint = "ذخیره سازی"
        Me.grdGroupAssets.EmbeddedNavigator.Buttons.First.Hint = "اولین رکورد"
        Me.grdGroupAssets.EmbeddedNavigator.Buttons.Last.Hint = "آخرین رکور"
        Me.grdGroupAssets.EmbeddedNavigator.Buttons.Next.Hint = "رکورد بعدی"
        Me.grdGroupAssets.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعد"
        Me.grdGroupAssets.EmbeddedNavigator.Buttons.Prev.Hint = "رکورد قبلی"
        Me.grdGroupAssets.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبل"
        Me.grdGroupAssets.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdGroupAssets.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdGroupAssets.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdGroupAssets.Location = New System.Drawing.Point(0, 0)
        Me.grdGroupAssets.MainView = Me.GridViewGroupAssets
        Me.grdGroupAssets.Name = "grdGroupAssets"
        Me.grdGroupAssets.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdGroupAssets.Size = New System.Drawing.Size(526, 468)
        Me.grdGroupAssets.TabIndex = 1
        Me.grdGroupAssets.UseEmbeddedNavigator = True
        Me.grdGroupAssets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewGroupAssets})
        '
        'GridViewGroupAssets
        '
        Me.GridViewGroupAssets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.colGroupAssetTopGroup, Me.colGroupAssetGroup, Me.grdcolGroupAssetTitle})
        Me.GridViewGroupAssets.GridControl = Me.grdGroupAssets
        Me.GridViewGroupAssets.Name = "GridViewGroupAssets"
        Me.GridViewGroupAssets.OptionsFind.AlwaysVisible = True
        Me.GridViewGroupAssets.OptionsFind.FindNullPrompt = "جستجو....."
        Me.GridViewGroupAssets.OptionsFind.ShowCloseButton = False
        Me.GridViewGroupAssets.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewGroupAssets.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewGroupAssets.OptionsView.ShowGroupPanel = False
        '
        'grdcolGroupAssetTitle
        '
        Me.grdcolGroupAssetTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolGroupAssetTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolGroupAssetTitle.Caption = "گروه"
        Me.grdcolGroupAssetTitle.FieldName = "Title"
        Me.grdcolGroupAssetTitle.Name = "grdcolGroupAssetTitle"
        Me.grdcolGroupAssetTitle.Visible = True
        Me.grdcolGroupAssetTitle.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.FieldName = "ID"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'colGroupAssetTopGroup
        '
        Me.colGroupAssetTopGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupAssetTopGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupAssetTopGroup.Caption = "بالاسری"
        Me.colGroupAssetTopGroup.FieldName = "TopGroup"
        Me.colGroupAssetTopGroup.Name = "colGroupAssetTopGroup"
        Me.colGroupAssetTopGroup.Visible = True
        Me.colGroupAssetTopGroup.VisibleIndex = 0
        '
        'colGroupAssetGroup
        '
        Me.colGroupAssetGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupAssetGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupAssetGroup.Caption = "مجموع"
        Me.colGroupAssetGroup.FieldName = "Group"
        Me.colGroupAssetGroup.Name = "colGroupAssetGroup"
        Me.colGroupAssetGroup.Visible = True
        Me.colGroupAssetGroup.VisibleIndex = 1
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.grdUnitAssets)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(526, 468)
        Me.XtraTabPage2.Text = "واحد های دارایی"
        '
        'grdUnitAssets
        '
        Me.grdUnitAssets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.Append.Hint = "جدید"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.CancelEdit.Hint = "خروج بدون ذخیره سازی"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.Edit.Hint = "اصلاح"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.EndEdit.Hint = "ذخیره سازی"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.First.Hint = "اولین رکورد"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.Last.Hint = "آخرین رکور"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.Next.Hint = "رکورد بعدی"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعد"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.Prev.Hint = "رکورد قبلی"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبل"
        Me.grdUnitAssets.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdUnitAssets.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdUnitAssets.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdUnitAssets.Location = New System.Drawing.Point(0, 0)
        Me.grdUnitAssets.MainView = Me.GridViewUnitAssets
        Me.grdUnitAssets.Name = "grdUnitAssets"
        Me.grdUnitAssets.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdUnitAssets.Size = New System.Drawing.Size(526, 468)
        Me.grdUnitAssets.TabIndex = 1
        Me.grdUnitAssets.UseEmbeddedNavigator = True
        Me.grdUnitAssets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewUnitAssets})
        '
        'GridViewUnitAssets
        '
        Me.GridViewUnitAssets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.grdcolUnitAssetTitle, Me.grdUnitAssetTypeID, Me.colComment1})
        Me.GridViewUnitAssets.GridControl = Me.grdUnitAssets
        Me.GridViewUnitAssets.Name = "GridViewUnitAssets"
        Me.GridViewUnitAssets.OptionsFind.AlwaysVisible = True
        Me.GridViewUnitAssets.OptionsFind.FindNullPrompt = "جستجو....."
        Me.GridViewUnitAssets.OptionsFind.ShowCloseButton = False
        Me.GridViewUnitAssets.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewUnitAssets.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewUnitAssets.OptionsView.ShowGroupPanel = False
        '
        'grdcolUnitAssetTitle
        '
        Me.grdcolUnitAssetTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolUnitAssetTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolUnitAssetTitle.Caption = "واحد"
        Me.grdcolUnitAssetTitle.FieldName = "Title"
        Me.grdcolUnitAssetTitle.Name = "grdcolUnitAssetTitle"
        Me.grdcolUnitAssetTitle.Visible = True
        Me.grdcolUnitAssetTitle.VisibleIndex = 0
        '
        'grdUnitAssetTypeID
        '
        Me.grdUnitAssetTypeID.FieldName = "ID"
        Me.grdUnitAssetTypeID.Name = "grdUnitAssetTypeID"
        '
        'colComment1
        '
        Me.colComment1.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment1.Caption = "توضیح"
        Me.colComment1.FieldName = "Comment"
        Me.colComment1.Name = "colComment1"
        Me.colComment1.Visible = True
        Me.colComment1.VisibleIndex = 1
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.grdPersonsAssets)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(526, 468)
        Me.XtraTabPage1.Text = "بستانکاران و بدهکاران"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(133, 254)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 93
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("B Yekan", 12.0!)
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
        Me.LabelControl1.Text = "عملیات با موفقیت انجام شد"
        '
        'AssestType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(556, 556)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AssestType"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گروه های دارایی"
        CType(Me.grdPersonsAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewPersonsAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.grdGroupAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewGroupAssets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.grdUnitAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewUnitAssets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdPersonsAssets As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewPersonsAssets As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPersonsAssetsTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grdUnitAssets As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewUnitAssets As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdcolUnitAssetTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdUnitAssetTypeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdGroupAssets As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewGroupAssets As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdcolGroupAssetTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupAssetTopGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComment2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComment1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colGroupAssetGroup As DevExpress.XtraGrid.Columns.GridColumn
End Class
