#Disable Warning BC42105
#Disable Warning BC42030
#Disable Warning BC42035
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optContractServices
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optContractServices))
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PersianDatePickerServiceDate = New PersianDatePicker.PersianDatePicker()
        Me.txtContractInfo = New DevExpress.XtraEditors.TextEdit()
        Me.txtContractType = New DevExpress.XtraEditors.TextEdit()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDocuments = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.grdServices = New DevExpress.XtraGrid.GridControl()
        Me.grdviewServices = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBody = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.btnInsert = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoEditComment = New DevExpress.XtraEditors.MemoEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDocuments = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSaveChange = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDelete = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtContractInfo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContractType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdServices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewServices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSaveChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(5, 531)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(110, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "بازگشت"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerServiceDate)
        Me.LayoutControl1.Controls.Add(Me.txtContractInfo)
        Me.LayoutControl1.Controls.Add(Me.txtContractType)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnDelete)
        Me.LayoutControl1.Controls.Add(Me.btnSaveChanges)
        Me.LayoutControl1.Controls.Add(Me.btnDocuments)
        Me.LayoutControl1.Controls.Add(Me.btnPrint)
        Me.LayoutControl1.Controls.Add(Me.grdServices)
        Me.LayoutControl1.Controls.Add(Me.btnInsert)
        Me.LayoutControl1.Controls.Add(Me.MemoEditComment)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1048, 574)
        Me.LayoutControl1.TabIndex = 32
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PersianDatePickerServiceDate
        '
        Me.PersianDatePickerServiceDate.EnterMoveNextControl = False
        Me.PersianDatePickerServiceDate.LoadEmpty = False
        Me.PersianDatePickerServiceDate.Location = New System.Drawing.Point(887, 83)
        Me.PersianDatePickerServiceDate.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePickerServiceDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerServiceDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerServiceDate.Name = "PersianDatePickerServiceDate"
        Me.PersianDatePickerServiceDate.ReadOnly = False
        Me.PersianDatePickerServiceDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerServiceDate.Serial = "18650"
        Me.PersianDatePickerServiceDate.Size = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerServiceDate.TabIndex = 94
        '
        'txtContractInfo
        '
        Me.txtContractInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtContractInfo.EditValue = ""
        Me.txtContractInfo.Location = New System.Drawing.Point(11, 29)
        Me.txtContractInfo.Name = "txtContractInfo"
        Me.txtContractInfo.Properties.ReadOnly = True
        Me.txtContractInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtContractInfo.Size = New System.Drawing.Size(466, 20)
        Me.txtContractInfo.StyleController = Me.LayoutControl1
        Me.txtContractInfo.TabIndex = 94
        '
        'txtContractType
        '
        Me.txtContractType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtContractType.EditValue = ""
        Me.txtContractType.Location = New System.Drawing.Point(526, 29)
        Me.txtContractType.Name = "txtContractType"
        Me.txtContractType.Properties.ReadOnly = True
        Me.txtContractType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtContractType.Size = New System.Drawing.Size(458, 20)
        Me.txtContractType.StyleController = Me.LayoutControl1
        Me.txtContractType.TabIndex = 94
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Options.UseTextOptions = True
        Me.btnDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(11, 233)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDelete.MinimumSize = New System.Drawing.Size(50, 22)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(104, 29)
        Me.btnDelete.StyleController = Me.LayoutControl1
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.ToolTip = "حذف"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Appearance.Options.UseTextOptions = True
        Me.btnSaveChanges.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnSaveChanges.Location = New System.Drawing.Point(11, 207)
        Me.btnSaveChanges.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSaveChanges.MinimumSize = New System.Drawing.Size(50, 22)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(104, 22)
        Me.btnSaveChanges.StyleController = Me.LayoutControl1
        Me.btnSaveChanges.TabIndex = 4
        Me.btnSaveChanges.Text = "ذخیره"
        Me.btnSaveChanges.ToolTip = "ذخیره"
        '
        'btnDocuments
        '
        Me.btnDocuments.Appearance.Options.UseTextOptions = True
        Me.btnDocuments.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDocuments.Image = CType(resources.GetObject("btnDocuments.Image"), System.Drawing.Image)
        Me.btnDocuments.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnDocuments.Location = New System.Drawing.Point(11, 181)
        Me.btnDocuments.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDocuments.MinimumSize = New System.Drawing.Size(50, 22)
        Me.btnDocuments.Name = "btnDocuments"
        Me.btnDocuments.Size = New System.Drawing.Size(104, 22)
        Me.btnDocuments.StyleController = Me.LayoutControl1
        Me.btnDocuments.TabIndex = 3
        Me.btnDocuments.Text = "اسناد"
        Me.btnDocuments.ToolTip = "اسناد"
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(11, 155)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrint.MinimumSize = New System.Drawing.Size(50, 22)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(104, 22)
        Me.btnPrint.StyleController = Me.LayoutControl1
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "چاپ"
        Me.btnPrint.ToolTip = "چاپ لیست"
        '
        'grdServices
        '
        Me.grdServices.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdServices.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdServices.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdServices.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdServices.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdServices.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdServices.EmbeddedNavigator.TextStringFormat = "{0} از {1}"
        Me.grdServices.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdServices.Location = New System.Drawing.Point(119, 155)
        Me.grdServices.MainView = Me.grdviewServices
        Me.grdServices.Name = "grdServices"
        Me.grdServices.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemCheckEdit1})
        Me.grdServices.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdServices.Size = New System.Drawing.Size(918, 366)
        Me.grdServices.TabIndex = 0
        Me.grdServices.UseEmbeddedNavigator = True
        Me.grdServices.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewServices})
        '
        'grdviewServices
        '
        Me.grdviewServices.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewServices.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewServices.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewServices.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewServices.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewServices.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewServices.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewServices.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewServices.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewServices.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewServices.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewServices.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewServices.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewServices.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewServices.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewServices.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewServices.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colCreateDate, Me.colBody})
        Me.grdviewServices.GridControl = Me.grdServices
        Me.grdviewServices.GroupPanelText = "فیلتر های شما"
        Me.grdviewServices.Name = "grdviewServices"
        Me.grdviewServices.OptionsFind.AlwaysVisible = True
        Me.grdviewServices.OptionsFind.FindNullPrompt = "جستجو..."
        Me.grdviewServices.OptionsFind.ShowCloseButton = False
        Me.grdviewServices.OptionsPrint.PrintFilterInfo = True
        Me.grdviewServices.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewServices.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewServices.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewServices.OptionsView.RowAutoHeight = True
        Me.grdviewServices.OptionsView.ShowFooter = True
        Me.grdviewServices.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCreateDate, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        '
        'colCreateDate
        '
        Me.colCreateDate.AppearanceCell.Options.UseTextOptions = True
        Me.colCreateDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCreateDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colCreateDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCreateDate.Caption = "تاریخ"
        Me.colCreateDate.FieldName = "ServiceDate"
        Me.colCreateDate.MaxWidth = 84
        Me.colCreateDate.MinWidth = 84
        Me.colCreateDate.Name = "colCreateDate"
        Me.colCreateDate.Visible = True
        Me.colCreateDate.VisibleIndex = 0
        Me.colCreateDate.Width = 84
        '
        'colBody
        '
        Me.colBody.AppearanceCell.Options.UseTextOptions = True
        Me.colBody.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colBody.AppearanceHeader.Options.UseTextOptions = True
        Me.colBody.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBody.Caption = "شرح"
        Me.colBody.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colBody.FieldName = "Description"
        Me.colBody.MinWidth = 50
        Me.colBody.Name = "colBody"
        Me.colBody.Visible = True
        Me.colBody.VisibleIndex = 1
        Me.colBody.Width = 200
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'btnInsert
        '
        Me.btnInsert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnInsert.Image = CType(resources.GetObject("btnInsert.Image"), System.Drawing.Image)
        Me.btnInsert.Location = New System.Drawing.Point(11, 83)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(101, 38)
        Me.btnInsert.StyleController = Me.LayoutControl1
        Me.btnInsert.TabIndex = 6
        Me.btnInsert.Text = "درج"
        '
        'MemoEditComment
        '
        Me.MemoEditComment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoEditComment.Location = New System.Drawing.Point(116, 83)
        Me.MemoEditComment.Name = "MemoEditComment"
        Me.MemoEditComment.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MemoEditComment.Size = New System.Drawing.Size(722, 38)
        Me.MemoEditComment.StyleController = Me.LayoutControl1
        Me.MemoEditComment.TabIndex = 5
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup3, Me.LayoutControlItem2, Me.EmptySpaceItem2, Me.LayoutControlGroup4})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1048, 574)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem4})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 54)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1042, 72)
        Me.LayoutControlGroup2.Text = "ورود خدمات دوره ای"
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.MemoEditComment
        Me.LayoutControlItem8.CustomizationFormText = "شرح"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(105, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(771, 42)
        Me.LayoutControlItem8.Text = "شرح"
        Me.LayoutControlItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem8.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(40, 13)
        Me.LayoutControlItem8.TextToControlDistance = 5
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnInsert
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(105, 42)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.PersianDatePickerServiceDate
        Me.LayoutControlItem4.Location = New System.Drawing.Point(876, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(154, 42)
        Me.LayoutControlItem4.Text = "تاریخ سرویس"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(21, 13)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciPrint, Me.lciDocuments, Me.lciSaveChange, Me.lciDelete, Me.LayoutControlItem11, Me.EmptySpaceItem1})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 126)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1042, 400)
        Me.LayoutControlGroup3.Text = "لیست خدمات دوره ای قرارداد"
        '
        'lciPrint
        '
        Me.lciPrint.Control = Me.btnPrint
        Me.lciPrint.CustomizationFormText = "LayoutControlItem16"
        Me.lciPrint.Location = New System.Drawing.Point(0, 0)
        Me.lciPrint.Name = "lciPrint"
        Me.lciPrint.Size = New System.Drawing.Size(108, 26)
        Me.lciPrint.Text = "چاپ"
        Me.lciPrint.TextSize = New System.Drawing.Size(0, 0)
        Me.lciPrint.TextVisible = False
        '
        'lciDocuments
        '
        Me.lciDocuments.Control = Me.btnDocuments
        Me.lciDocuments.CustomizationFormText = "NavBarControl1"
        Me.lciDocuments.Location = New System.Drawing.Point(0, 26)
        Me.lciDocuments.Name = "lciDocuments"
        Me.lciDocuments.Size = New System.Drawing.Size(108, 26)
        Me.lciDocuments.Text = "اسناد"
        Me.lciDocuments.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDocuments.TextVisible = False
        '
        'lciSaveChange
        '
        Me.lciSaveChange.Control = Me.btnSaveChanges
        Me.lciSaveChange.CustomizationFormText = "LayoutControlItem5"
        Me.lciSaveChange.Location = New System.Drawing.Point(0, 52)
        Me.lciSaveChange.Name = "lciSaveChange"
        Me.lciSaveChange.Size = New System.Drawing.Size(108, 26)
        Me.lciSaveChange.Text = "ذخیره"
        Me.lciSaveChange.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSaveChange.TextVisible = False
        '
        'lciDelete
        '
        Me.lciDelete.Control = Me.btnDelete
        Me.lciDelete.CustomizationFormText = "LayoutControlItem1"
        Me.lciDelete.Location = New System.Drawing.Point(0, 78)
        Me.lciDelete.MaxSize = New System.Drawing.Size(108, 33)
        Me.lciDelete.MinSize = New System.Drawing.Size(108, 33)
        Me.lciDelete.Name = "lciDelete"
        Me.lciDelete.Size = New System.Drawing.Size(108, 33)
        Me.lciDelete.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciDelete.Text = "حذف"
        Me.lciDelete.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDelete.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.grdServices
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(108, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(922, 370)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 111)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(108, 259)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnClose
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 526)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(114, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(114, 526)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(928, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem1})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(1042, 54)
        Me.LayoutControlGroup4.Text = "اطلاعات قرارداد"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtContractInfo
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(515, 24)
        Me.LayoutControlItem3.Text = "عنوان"
        Me.LayoutControlItem3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(40, 13)
        Me.LayoutControlItem3.TextToControlDistance = 5
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtContractType
        Me.LayoutControlItem1.Location = New System.Drawing.Point(515, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(515, 24)
        Me.LayoutControlItem1.Text = "نوع قرارداد"
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(48, 13)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(250, 260)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 93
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
        Me.LabelControl1.Text = "داده ها با موفقیت  ذخیره شد"
        '
        'optContractServices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1048, 574)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MinimizeBox = False
        Me.Name = "optContractServices"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "لیست خدمات دوره ای قرارداد"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtContractInfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContractType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdServices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewServices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSaveChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnInsert As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDocuments As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdServices As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewServices As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCreateDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBody As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents MemoEditComment As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPrint As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciDocuments As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciSaveChange As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciDelete As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents txtContractType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtContractInfo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerServiceDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
End Class
