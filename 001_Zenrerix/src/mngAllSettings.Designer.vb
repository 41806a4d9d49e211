<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngAllSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngAllSettings))
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVariable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 323)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(120, 36)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "خروج"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(560, 323)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(120, 36)
        Me.btnSaveChanges.TabIndex = 1
        Me.btnSaveChanges.Text = "ذخیره‌ی تغییرات"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Hint = "افزودن"
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو"
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Hint = "پایان ویرایش"
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Hint = "اولین"
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Hint = "آخرین"
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه‌ی بعدی"
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه‌ی قبلی"
        Me.GridControl1.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.GridControl1.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControl1.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.GridControl1.Location = New System.Drawing.Point(12, 12)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GridControl1.Size = New System.Drawing.Size(668, 307)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coID, Me.colVariable, Me.colVValue})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = "جستجوی تمامی ستون‌ها"
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'coID
        '
        Me.coID.FieldName = "ID"
        Me.coID.Name = "coID"
        Me.coID.OptionsColumn.AllowEdit = False
        Me.coID.OptionsColumn.ReadOnly = True
        Me.coID.Visible = True
        Me.coID.VisibleIndex = 0
        '
        'colVariable
        '
        Me.colVariable.AppearanceHeader.Options.UseTextOptions = True
        Me.colVariable.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVariable.Caption = "عنوان"
        Me.colVariable.FieldName = "VName"
        Me.colVariable.Name = "colVariable"
        Me.colVariable.OptionsColumn.AllowEdit = False
        Me.colVariable.OptionsColumn.ReadOnly = True
        Me.colVariable.Visible = True
        Me.colVariable.VisibleIndex = 1
        '
        'colVValue
        '
        Me.colVValue.AppearanceHeader.Options.UseTextOptions = True
        Me.colVValue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVValue.Caption = "مقدار"
        Me.colVValue.FieldName = "VValue"
        Me.colVValue.Name = "colVValue"
        Me.colVValue.Visible = True
        Me.colVValue.VisibleIndex = 2
        Me.colVValue.Width = 121
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(276, 323)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(120, 36)
        Me.btnPrint.TabIndex = 24
        Me.btnPrint.Text = "چاپ گزارش"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(31, 111)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(538, 40)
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
        Me.LabelControl1.Size = New System.Drawing.Size(538, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "تنظیمات جدید با موفقیت ذخیره شد"
        '
        'mngAllSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(692, 366)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.Controls.Add(Me.GridControl1)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(700, 400)
        Me.Name = "mngAllSettings"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تنظیمات"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colVValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVariable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
