<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngRecurringCosts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngRecurringCosts))
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditExp = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colExpenseID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpesneGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTopGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFromDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colToDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxGroup = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colContractor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditContractor = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProjectId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditProject = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditExp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditContractor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditProject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnClose.Text = "بهتر است نبندم :)"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(560, 323)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(120, 36)
        Me.btnSaveChanges.TabIndex = 1
        Me.btnSaveChanges.Text = "ذخیره تغییرات"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Hint = "افزودن"
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Hint = "انصراف از ویرایش"
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Hint = "پایان ویرایش"
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Hint = "رکورد اول"
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Hint = "رکورد اخر"
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Hint = "رکورد بعدی"
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Hint = "رکورد قبلی"
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.GridControl1.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.GridControl1.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.GridControl1.Location = New System.Drawing.Point(12, 12)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEditExp, Me.RepositoryItemImageComboBoxGroup, Me.RepositoryItemTextEdit1, Me.RepositoryItemSearchLookUpEditContractor, Me.RepositoryItemSearchLookUpEditProject, Me.RepositoryItemCalcEdit1})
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
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coID, Me.colExpenseType, Me.colExpenseAmount, Me.colFromDate, Me.colToDate, Me.colComment, Me.colGroupID, Me.colContractor, Me.colProjectId})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = "مقدار مورد نظر را وارد کنید"
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'coID
        '
        Me.coID.FieldName = "Id"
        Me.coID.Name = "coID"
        '
        'colExpenseType
        '
        Me.colExpenseType.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseType.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpenseType.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseType.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseType.Caption = "نوع هزینه"
        Me.colExpenseType.ColumnEdit = Me.RepositoryItemSearchLookUpEditExp
        Me.colExpenseType.FieldName = "CostKindId"
        Me.colExpenseType.Name = "colExpenseType"
        Me.colExpenseType.OptionsFilter.AllowFilter = False
        Me.colExpenseType.Visible = True
        Me.colExpenseType.VisibleIndex = 0
        Me.colExpenseType.Width = 128
        '
        'RepositoryItemSearchLookUpEditExp
        '
        Me.RepositoryItemSearchLookUpEditExp.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditExp.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditExp.DisplayMember = "Name"
        Me.RepositoryItemSearchLookUpEditExp.Name = "RepositoryItemSearchLookUpEditExp"
        Me.RepositoryItemSearchLookUpEditExp.NullText = "لطفا نوع هزینه را انتخاب کنید"
        Me.RepositoryItemSearchLookUpEditExp.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1})
        Me.RepositoryItemSearchLookUpEditExp.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditExp.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("غذا", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("درمان", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("خرید اشتراک", 3, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("لوازم برقی", 4, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("عوارض", 5, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("حقوق", 6, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("البسه", 7, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ملزومات", 8, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("هدیه", 9, -1)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Row.Options.UseTextOptions = True
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colExpenseID, Me.colExpenseName, Me.colExpesneGroup, Me.colTopGroup, Me.GridColumn7})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colExpenseID
        '
        Me.colExpenseID.FieldName = "Id"
        Me.colExpenseID.Name = "colExpenseID"
        '
        'colExpenseName
        '
        Me.colExpenseName.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpenseName.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseName.Caption = "نوع هزینه"
        Me.colExpenseName.FieldName = "Name"
        Me.colExpenseName.Name = "colExpenseName"
        Me.colExpenseName.Visible = True
        Me.colExpenseName.VisibleIndex = 3
        '
        'colExpesneGroup
        '
        Me.colExpesneGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colExpesneGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpesneGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpesneGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpesneGroup.Caption = "گروه"
        Me.colExpesneGroup.FieldName = "GroupName"
        Me.colExpesneGroup.Name = "colExpesneGroup"
        Me.colExpesneGroup.Visible = True
        Me.colExpesneGroup.VisibleIndex = 2
        '
        'colTopGroup
        '
        Me.colTopGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTopGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTopGroup.Caption = "گروه اصلی"
        Me.colTopGroup.FieldName = "TopGroupName"
        Me.colTopGroup.Name = "colTopGroup"
        Me.colTopGroup.Visible = True
        Me.colTopGroup.VisibleIndex = 1
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "نوع"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.GridColumn7.FieldName = "DefaultExpenseType"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        '
        'colExpenseAmount
        '
        Me.colExpenseAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpenseAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseAmount.Caption = "مقدار"
        Me.colExpenseAmount.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colExpenseAmount.DisplayFormat.FormatString = "n0"
        Me.colExpenseAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colExpenseAmount.FieldName = "Amount"
        Me.colExpenseAmount.Name = "colExpenseAmount"
        Me.colExpenseAmount.OptionsFilter.AllowFilter = False
        Me.colExpenseAmount.Visible = True
        Me.colExpenseAmount.VisibleIndex = 1
        Me.colExpenseAmount.Width = 121
        '
        'colFromDate
        '
        Me.colFromDate.AppearanceCell.Options.UseTextOptions = True
        Me.colFromDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFromDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colFromDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFromDate.Caption = "از تاریخ"
        Me.colFromDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colFromDate.FieldName = "FromDate"
        Me.colFromDate.Name = "colFromDate"
        Me.colFromDate.OptionsFilter.AllowFilter = False
        Me.colFromDate.Visible = True
        Me.colFromDate.VisibleIndex = 2
        Me.colFromDate.Width = 118
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "date"
        Me.RepositoryItemTextEdit1.Mask.IgnoreMaskBlank = False
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colToDate
        '
        Me.colToDate.AppearanceCell.Options.UseTextOptions = True
        Me.colToDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colToDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colToDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colToDate.Caption = "تا تاریخ"
        Me.colToDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colToDate.FieldName = "ToDate"
        Me.colToDate.Name = "colToDate"
        Me.colToDate.Visible = True
        Me.colToDate.VisibleIndex = 3
        Me.colToDate.Width = 95
        '
        'colComment
        '
        Me.colComment.AppearanceCell.Options.UseTextOptions = True
        Me.colComment.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = "توضیحات"
        Me.colComment.FieldName = "Comment"
        Me.colComment.Name = "colComment"
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 5
        Me.colComment.Width = 53
        '
        'colGroupID
        '
        Me.colGroupID.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroupID.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupID.Caption = "گروه"
        Me.colGroupID.ColumnEdit = Me.RepositoryItemImageComboBoxGroup
        Me.colGroupID.FieldName = "GroupId"
        Me.colGroupID.Name = "colGroupID"
        Me.colGroupID.Visible = True
        Me.colGroupID.VisibleIndex = 4
        Me.colGroupID.Width = 65
        '
        'RepositoryItemImageComboBoxGroup
        '
        Me.RepositoryItemImageComboBoxGroup.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroup.Name = "RepositoryItemImageComboBoxGroup"
        '
        'colContractor
        '
        Me.colContractor.Caption = "طرف قرارداد"
        Me.colContractor.ColumnEdit = Me.RepositoryItemSearchLookUpEditContractor
        Me.colContractor.FieldName = "Contractor"
        Me.colContractor.Name = "colContractor"
        Me.colContractor.Visible = True
        Me.colContractor.VisibleIndex = 6
        '
        'RepositoryItemSearchLookUpEditContractor
        '
        Me.RepositoryItemSearchLookUpEditContractor.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditContractor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditContractor.DisplayMember = "Text"
        Me.RepositoryItemSearchLookUpEditContractor.Name = "RepositoryItemSearchLookUpEditContractor"
        Me.RepositoryItemSearchLookUpEditContractor.NullText = ""
        Me.RepositoryItemSearchLookUpEditContractor.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditContractor.View = Me.GridView2
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn2, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "نام"
        Me.GridColumn1.FieldName = "Text"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "مشخصه"
        Me.GridColumn2.FieldName = "Code"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Id"
        Me.GridColumn3.FieldName = "Id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'colProjectId
        '
        Me.colProjectId.Caption = "پروژه"
        Me.colProjectId.ColumnEdit = Me.RepositoryItemSearchLookUpEditProject
        Me.colProjectId.FieldName = "ProjectId"
        Me.colProjectId.Name = "colProjectId"
        Me.colProjectId.Visible = True
        Me.colProjectId.VisibleIndex = 7
        '
        'RepositoryItemSearchLookUpEditProject
        '
        Me.RepositoryItemSearchLookUpEditProject.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditProject.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditProject.DisplayMember = "Title"
        Me.RepositoryItemSearchLookUpEditProject.Name = "RepositoryItemSearchLookUpEditProject"
        Me.RepositoryItemSearchLookUpEditProject.NullText = ""
        Me.RepositoryItemSearchLookUpEditProject.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditProject.View = Me.GridView3
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "نام"
        Me.GridColumn4.FieldName = "Title"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "عنوان"
        Me.GridColumn5.FieldName = "Caption"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Id"
        Me.GridColumn6.FieldName = "Id"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(276, 323)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(120, 36)
        Me.btnPrint.TabIndex = 24
        Me.btnPrint.Text = "چاپ"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(77, 119)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(538, 40)
        Me.FlyoutPanel1.TabIndex = 92
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("B Nazanin", 12.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(538, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Zenrerix با موفقیت انجام شد"
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'mngRecurringCosts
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
        Me.Name = "mngRecurringCosts"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تعیین کننده واریزی های تکرار شونده"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditExp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditContractor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditProject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colExpenseType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colExpenseAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFromDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditExp As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colToDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxGroup As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colExpenseID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpesneGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTopGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colContractor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProjectId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditContractor As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditProject As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
End Class
