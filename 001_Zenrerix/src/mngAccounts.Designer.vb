<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngAccounts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngAccounts))
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.grdZaribTabaghat = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAccounts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEnabled = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInitialAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.grdZaribTabaghat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(392, 417)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(121, 36)
        Me.btnSaveChanges.TabIndex = 9
        Me.btnSaveChanges.Text = "ذخیره"
        '
        'grdZaribTabaghat
        '
        Me.grdZaribTabaghat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.Append.Hint = "جدید"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.CancelEdit.Hint = "انصراف از ویرایش"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.EndEdit.Hint = "ثبت سطر"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.First.Hint = "اولین سطر"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.Last.Hint = "آخرین سطر"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.Next.Hint = "سطر بعدی"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.Prev.Hint = "سطر قبلی"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.grdZaribTabaghat.EmbeddedNavigator.Buttons.Remove.Hint = "حذف سطر"
        Me.grdZaribTabaghat.EmbeddedNavigator.TextStringFormat = "{0} از {1}"
        Me.grdZaribTabaghat.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdZaribTabaghat.Location = New System.Drawing.Point(12, 12)
        Me.grdZaribTabaghat.MainView = Me.GridViewAccounts
        Me.grdZaribTabaghat.Name = "grdZaribTabaghat"
        Me.grdZaribTabaghat.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.grdZaribTabaghat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdZaribTabaghat.Size = New System.Drawing.Size(501, 399)
        Me.grdZaribTabaghat.TabIndex = 0
        Me.grdZaribTabaghat.UseEmbeddedNavigator = True
        Me.grdZaribTabaghat.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAccounts})
        '
        'GridViewAccounts
        '
        Me.GridViewAccounts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colName, Me.colId, Me.colEnabled, Me.colInitialAmount})
        Me.GridViewAccounts.GridControl = Me.grdZaribTabaghat
        Me.GridViewAccounts.Name = "GridViewAccounts"
        Me.GridViewAccounts.NewItemRowText = "افزودن ردیف جدید..."
        Me.GridViewAccounts.OptionsFind.AlwaysVisible = True
        Me.GridViewAccounts.OptionsFind.FindNullPrompt = "جستجو..."
        Me.GridViewAccounts.OptionsFind.ShowCloseButton = False
        Me.GridViewAccounts.OptionsNavigation.AutoFocusNewRow = True
        Me.GridViewAccounts.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewAccounts.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewAccounts.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridViewAccounts.OptionsView.ShowGroupPanel = False
        '
        'colName
        '
        Me.colName.AppearanceHeader.Options.UseTextOptions = True
        Me.colName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colName.Caption = "عنوان"
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        '
        'colEnabled
        '
        Me.colEnabled.AppearanceHeader.Options.UseTextOptions = True
        Me.colEnabled.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEnabled.Caption = "فعال"
        Me.colEnabled.FieldName = "Enabled"
        Me.colEnabled.MaxWidth = 60
        Me.colEnabled.MinWidth = 60
        Me.colEnabled.Name = "colEnabled"
        Me.colEnabled.Visible = True
        Me.colEnabled.VisibleIndex = 2
        Me.colEnabled.Width = 60
        '
        'colInitialAmount
        '
        Me.colInitialAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colInitialAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colInitialAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colInitialAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colInitialAmount.Caption = "مانده اول دوره"
        Me.colInitialAmount.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colInitialAmount.DisplayFormat.FormatString = "#,##0"
        Me.colInitialAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colInitialAmount.FieldName = "InitialAmount"
        Me.colInitialAmount.MaxWidth = 150
        Me.colInitialAmount.Name = "colInitialAmount"
        Me.colInitialAmount.Visible = True
        Me.colInitialAmount.VisibleIndex = 1
        Me.colInitialAmount.Width = 150
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "#,##0"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 417)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(109, 36)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "برگشت"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(117, 211)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 92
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
        Me.LabelControl1.Text = "تغییرات با موفقیت انجام شد."
        '
        'mngAccounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(525, 462)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdZaribTabaghat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mngAccounts"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "حسابها"
        CType(Me.grdZaribTabaghat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdZaribTabaghat As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAccounts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEnabled As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInitialAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
