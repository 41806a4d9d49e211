<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngRecurringDues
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngRecurringDues))
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesKindID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditInc = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdView = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesTypeIDView = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTopGroupView = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupView = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitleView = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colPayerID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditPersons = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenant = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxPersonUnits = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colFromDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colToDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdditionalTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditInc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxPersonUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnClose.Text = "&Close"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(560, 323)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(120, 36)
        Me.btnSaveChanges.TabIndex = 1
        Me.btnSaveChanges.Text = "Save Changes"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Hint = "، ایجاد سطر جدید"
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Hint = "حذف اعمال اصلاحی"
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Hint = "اصلاح عنوان دسته"
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Hint = "ثبت اصلاحات"
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Hint = "انتخاب اولین دسته"
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Hint = "انتخاب آخرین دسته"
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Hint = "انتخاب دسته بعدی"
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Hint = "انتخاب چند دسته بعدی"
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Hint = "انتخاب دسته قبلی"
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Hint = "انتخاب چند دسته قبلی"
        Me.GridControl1.EmbeddedNavigator.Buttons.Remove.Hint = "حذف کردن دسته"
        Me.GridControl1.EmbeddedNavigator.TextStringFormat = "سطر {0} از {1}"
        Me.GridControl1.Location = New System.Drawing.Point(12, 12)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEditInc, Me.RepositoryItemImageComboBoxPersonUnits, Me.RepositoryItemTextEdit1, Me.RepositoryItemSearchLookUpEditPersons, Me.RepositoryItemCalcEdit1})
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coID, Me.colDuesKindID, Me.colAmount, Me.colPayerID, Me.colPersonUnitID, Me.colFromDate, Me.colToDate, Me.colComment, Me.colAdditionalTitle})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = "بپویید..."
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
        '
        'colDuesKindID
        '
        Me.colDuesKindID.AppearanceHeader.Options.UseTextOptions = True
        Me.colDuesKindID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDuesKindID.Caption = "نوع عوارض"
        Me.colDuesKindID.ColumnEdit = Me.RepositoryItemSearchLookUpEditInc
        Me.colDuesKindID.FieldName = "DuesKindID"
        Me.colDuesKindID.Name = "colDuesKindID"
        Me.colDuesKindID.Visible = True
        Me.colDuesKindID.VisibleIndex = 0
        '
        'RepositoryItemSearchLookUpEditInc
        '
        Me.RepositoryItemSearchLookUpEditInc.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditInc.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditInc.DisplayMember = "Title"
        Me.RepositoryItemSearchLookUpEditInc.Name = "RepositoryItemSearchLookUpEditInc"
        Me.RepositoryItemSearchLookUpEditInc.NullText = "[تعیین نشده]"
        Me.RepositoryItemSearchLookUpEditInc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1})
        Me.RepositoryItemSearchLookUpEditInc.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEditInc.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ثابت", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("متغیر", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("نرخ دار", 3, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("نرخ دار", 4, -1)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Row.Options.UseTextOptions = True
        Me.RepositoryItemSearchLookUpEdit1View.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdView, Me.colDuesTypeIDView, Me.colTopGroupView, Me.colGroupView, Me.colTitleView})
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colIdView
        '
        Me.colIdView.FieldName = "ID"
        Me.colIdView.Name = "colIdView"
        '
        'colDuesTypeIDView
        '
        Me.colDuesTypeIDView.Caption = "نوع "
        Me.colDuesTypeIDView.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.colDuesTypeIDView.FieldName = "DuesTypeId"
        Me.colDuesTypeIDView.Name = "colDuesTypeIDView"
        Me.colDuesTypeIDView.Visible = True
        Me.colDuesTypeIDView.VisibleIndex = 0
        '
        'colTopGroupView
        '
        Me.colTopGroupView.AppearanceCell.Options.UseTextOptions = True
        Me.colTopGroupView.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTopGroupView.AppearanceHeader.Options.UseTextOptions = True
        Me.colTopGroupView.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTopGroupView.Caption = "گروه اصلی "
        Me.colTopGroupView.FieldName = "TopGroupTitle"
        Me.colTopGroupView.Name = "colTopGroupView"
        Me.colTopGroupView.Visible = True
        Me.colTopGroupView.VisibleIndex = 1
        '
        'colGroupView
        '
        Me.colGroupView.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupView.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroupView.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupView.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupView.Caption = "گروه فرعی"
        Me.colGroupView.FieldName = "GroupTitle"
        Me.colGroupView.Name = "colGroupView"
        Me.colGroupView.Visible = True
        Me.colGroupView.VisibleIndex = 2
        '
        'colTitleView
        '
        Me.colTitleView.AppearanceCell.Options.UseTextOptions = True
        Me.colTitleView.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTitleView.AppearanceHeader.Options.UseTextOptions = True
        Me.colTitleView.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTitleView.Caption = "عنوان"
        Me.colTitleView.FieldName = "Title"
        Me.colTitleView.Name = "colTitleView"
        Me.colTitleView.Visible = True
        Me.colTitleView.VisibleIndex = 3
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "مبلغ"
        Me.colAmount.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colAmount.DisplayFormat.FormatString = "n0"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsFilter.AllowFilter = False
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 4
        Me.colAmount.Width = 121
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'colPayerID
        '
        Me.colPayerID.AppearanceCell.Options.UseTextOptions = True
        Me.colPayerID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPayerID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPayerID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPayerID.Caption = "نام"
        Me.colPayerID.ColumnEdit = Me.RepositoryItemSearchLookUpEditPersons
        Me.colPayerID.FieldName = "PersonID"
        Me.colPayerID.Name = "colPayerID"
        Me.colPayerID.Visible = True
        Me.colPayerID.VisibleIndex = 2
        '
        'RepositoryItemSearchLookUpEditPersons
        '
        Me.RepositoryItemSearchLookUpEditPersons.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditPersons.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditPersons.DisplayMember = "Name"
        Me.RepositoryItemSearchLookUpEditPersons.Name = "RepositoryItemSearchLookUpEditPersons"
        Me.RepositoryItemSearchLookUpEditPersons.NullText = "[تعیین نشده]"
        Me.RepositoryItemSearchLookUpEditPersons.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEditPersons.View = Me.GridView2
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colName, Me.colOwner, Me.colTenant})
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colID
        '
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        '
        'colName
        '
        Me.colName.AppearanceCell.Options.UseTextOptions = True
        Me.colName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colName.AppearanceHeader.Options.UseTextOptions = True
        Me.colName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colName.Caption = "نام"
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        '
        'colOwner
        '
        Me.colOwner.Caption = "مالک"
        Me.colOwner.FieldName = "Owner"
        Me.colOwner.Name = "colOwner"
        Me.colOwner.Visible = True
        Me.colOwner.VisibleIndex = 1
        '
        'colTenant
        '
        Me.colTenant.Caption = "مستأجر"
        Me.colTenant.FieldName = "Tenant"
        Me.colTenant.Name = "colTenant"
        Me.colTenant.Visible = True
        Me.colTenant.VisibleIndex = 2
        '
        'colPersonUnitID
        '
        Me.colPersonUnitID.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonUnitID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonUnitID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonUnitID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonUnitID.Caption = "واحد استفاده کننده"
        Me.colPersonUnitID.ColumnEdit = Me.RepositoryItemImageComboBoxPersonUnits
        Me.colPersonUnitID.FieldName = "PersonUnitID"
        Me.colPersonUnitID.Name = "colPersonUnitID"
        Me.colPersonUnitID.Visible = True
        Me.colPersonUnitID.VisibleIndex = 3
        '
        'RepositoryItemImageComboBoxPersonUnits
        '
        Me.RepositoryItemImageComboBoxPersonUnits.AutoHeight = False
        Me.RepositoryItemImageComboBoxPersonUnits.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxPersonUnits.Name = "RepositoryItemImageComboBoxPersonUnits"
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
        Me.colFromDate.VisibleIndex = 5
        Me.colFromDate.Width = 118
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "\d{4}/\d{2}/\d{2}"
        Me.RepositoryItemTextEdit1.Mask.IgnoreMaskBlank = True
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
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
        Me.colToDate.VisibleIndex = 6
        Me.colToDate.Width = 95
        '
        'colComment
        '
        Me.colComment.AppearanceCell.Options.UseTextOptions = True
        Me.colComment.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = "یادداشت"
        Me.colComment.FieldName = "Comments"
        Me.colComment.Name = "colComment"
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 7
        Me.colComment.Width = 53
        '
        'colAdditionalTitle
        '
        Me.colAdditionalTitle.Caption = "یادداشت تکمیلی"
        Me.colAdditionalTitle.FieldName = "AdditionalTitle"
        Me.colAdditionalTitle.Name = "colAdditionalTitle"
        Me.colAdditionalTitle.Visible = True
        Me.colAdditionalTitle.VisibleIndex = 1
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(276, 323)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(120, 36)
        Me.btnPrint.TabIndex = 24
        Me.btnPrint.Text = "&Print"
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
        Me.LabelControl1.Text = "در حال پردازش، لطفا چند لحظه صبر کنید..."
        '
        'mngRecurringDues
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
        Me.Name = "mngRecurringDues"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مدیریت صورت حساب های تکرارشونده"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditInc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxPersonUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFromDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditInc As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colToDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxPersonUnits As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colGroupView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTopGroupView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesKindID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayerID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditPersons As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIdView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitleView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colAdditionalTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesTypeIDView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colOwner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTenant As DevExpress.XtraGrid.Columns.GridColumn
End Class
