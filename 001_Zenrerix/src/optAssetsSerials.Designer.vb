<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optAssetsSerials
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optAssetsSerials))
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnAcceptChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.grdAssetsSerials = New DevExpress.XtraGrid.GridControl()
        Me.grdviewAssetsSerials = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetTypeTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInstallDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colAssetNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSerialNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInstallPlace = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colServiceAlarmDays = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInitialValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colCurrentValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWarrantyDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.grdAssetsSerials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewAssetsSerials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(873, 538)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(116, 38)
        Me.btnPrint.StyleController = Me.LayoutControl2
        Me.btnPrint.TabIndex = 93
        Me.btnPrint.Text = "چاپ مشخصات"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.btnAcceptChanges)
        Me.LayoutControl2.Controls.Add(Me.btnClose)
        Me.LayoutControl2.Controls.Add(Me.grdAssetsSerials)
        Me.LayoutControl2.Controls.Add(Me.btnPrint)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup3
        Me.LayoutControl2.Size = New System.Drawing.Size(1143, 588)
        Me.LayoutControl2.TabIndex = 94
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'btnAcceptChanges
        '
        Me.btnAcceptChanges.Appearance.Options.UseTextOptions = True
        Me.btnAcceptChanges.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAcceptChanges.Image = CType(resources.GetObject("btnAcceptChanges.Image"), System.Drawing.Image)
        Me.btnAcceptChanges.Location = New System.Drawing.Point(993, 538)
        Me.btnAcceptChanges.Name = "btnAcceptChanges"
        Me.btnAcceptChanges.Size = New System.Drawing.Size(138, 38)
        Me.btnAcceptChanges.StyleController = Me.LayoutControl2
        Me.btnAcceptChanges.TabIndex = 95
        Me.btnAcceptChanges.Text = "شروع ویرایش"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 538)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(145, 38)
        Me.btnClose.StyleController = Me.LayoutControl2
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "بستن پنجره"
        '
        'grdAssetsSerials
        '
        Me.grdAssetsSerials.EmbeddedNavigator.Buttons.Append.Hint = "اضافه"
        Me.grdAssetsSerials.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdAssetsSerials.EmbeddedNavigator.Buttons.CancelEdit.Hint = "منصرف شدن"
        Me.grdAssetsSerials.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdAssetsSerials.EmbeddedNavigator.Buttons.EndEdit.Hint = "قبول"
        Me.grdAssetsSerials.EmbeddedNavigator.Buttons.First.Hint = "اولین رکورد"
        Me.grdAssetsSerials.EmbeddedNavigator.Buttons.Last.Hint = "آخرین رکورد"
        Me.grdAssetsSerials.EmbeddedNavigator.Buttons.Next.Hint = "رکورد بعد"
        Me.grdAssetsSerials.EmbeddedNavigator.Buttons.NextPage.Hint = "بعدی"
        Me.grdAssetsSerials.EmbeddedNavigator.Buttons.Prev.Hint = "رکورد قبل"
        Me.grdAssetsSerials.EmbeddedNavigator.Buttons.PrevPage.Hint = "قبلی"
        Me.grdAssetsSerials.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdAssetsSerials.EmbeddedNavigator.TextStringFormat = "شماره {0} از {1}"
        Me.grdAssetsSerials.Location = New System.Drawing.Point(12, 12)
        Me.grdAssetsSerials.MainView = Me.grdviewAssetsSerials
        Me.grdAssetsSerials.Name = "grdAssetsSerials"
        Me.grdAssetsSerials.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemComboBox1})
        Me.grdAssetsSerials.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdAssetsSerials.Size = New System.Drawing.Size(1119, 522)
        Me.grdAssetsSerials.TabIndex = 13
        Me.grdAssetsSerials.UseEmbeddedNavigator = True
        Me.grdAssetsSerials.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewAssetsSerials})
        '
        'grdviewAssetsSerials
        '
        Me.grdviewAssetsSerials.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.grdviewAssetsSerials.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssetsSerials.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewAssetsSerials.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssetsSerials.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Titr", 9.75!)
        Me.grdviewAssetsSerials.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewAssetsSerials.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewAssetsSerials.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssetsSerials.AppearancePrint.GroupRow.Font = New System.Drawing.Font("B Titr", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewAssetsSerials.AppearancePrint.GroupRow.Options.UseFont = True
        Me.grdviewAssetsSerials.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewAssetsSerials.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewAssetsSerials.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Titr", 9.75!)
        Me.grdviewAssetsSerials.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewAssetsSerials.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewAssetsSerials.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssetsSerials.AppearancePrint.Row.Font = New System.Drawing.Font("B Titr", 9.75!)
        Me.grdviewAssetsSerials.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewAssetsSerials.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewAssetsSerials.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewAssetsSerials.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colAssetTypeTitle, Me.colStatus, Me.colDescription, Me.colInstallDate, Me.colAssetNumber, Me.colSerialNumber, Me.colInstallPlace, Me.colServiceAlarmDays, Me.colInitialValue, Me.colCurrentValue, Me.colWarrantyDate})
        Me.grdviewAssetsSerials.GridControl = Me.grdAssetsSerials
        Me.grdviewAssetsSerials.GroupPanelText = "میتوانید برای گروه بندی اطلاعات عنوان ستون مورد نظر را اینجا آورده و منظم نمایی" & "د  "
        Me.grdviewAssetsSerials.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "AssetNumber", Nothing, "تعداد کالاها {0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CurrentValue", Nothing, " ارزش کالا {0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "AssetsNeedToServiceCount", Nothing, "تعداد کالاها نیازمند سرویس {0}")})
        Me.grdviewAssetsSerials.Name = "grdviewAssetsSerials"
        Me.grdviewAssetsSerials.OptionsFind.AlwaysVisible = True
        Me.grdviewAssetsSerials.OptionsFind.FindNullPrompt = "متن مورد نظر برای جستجو را اینجا بنویسید"
        Me.grdviewAssetsSerials.OptionsFind.ShowCloseButton = False
        Me.grdviewAssetsSerials.OptionsPrint.PrintFilterInfo = True
        Me.grdviewAssetsSerials.OptionsSelection.MultiSelect = True
        Me.grdviewAssetsSerials.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewAssetsSerials.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewAssetsSerials.OptionsView.RowAutoHeight = True
        Me.grdviewAssetsSerials.OptionsView.ShowFooter = True
        Me.grdviewAssetsSerials.OptionsView.ShowGroupPanel = False
        '
        'colID
        '
        Me.colID.AppearanceCell.Options.UseTextOptions = True
        Me.colID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colID.Caption = "کد"
        Me.colID.FieldName = "Id"
        Me.colID.MaxWidth = 80
        Me.colID.MinWidth = 40
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.OptionsColumn.ReadOnly = True
        Me.colID.OptionsFilter.AllowFilter = False
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        Me.colID.Width = 46
        '
        'colAssetTypeTitle
        '
        Me.colAssetTypeTitle.AppearanceCell.Options.UseTextOptions = True
        Me.colAssetTypeTitle.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAssetTypeTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.colAssetTypeTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAssetTypeTitle.Caption = "نوع کالا"
        Me.colAssetTypeTitle.FieldName = "AssetTypeTitle"
        Me.colAssetTypeTitle.MinWidth = 100
        Me.colAssetTypeTitle.Name = "colAssetTypeTitle"
        Me.colAssetTypeTitle.OptionsColumn.AllowEdit = False
        Me.colAssetTypeTitle.OptionsColumn.AllowFocus = False
        Me.colAssetTypeTitle.OptionsColumn.ReadOnly = True
        Me.colAssetTypeTitle.Visible = True
        Me.colAssetTypeTitle.VisibleIndex = 1
        Me.colAssetTypeTitle.Width = 117
        '
        'colStatus
        '
        Me.colStatus.AppearanceCell.Options.UseTextOptions = True
        Me.colStatus.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colStatus.AppearanceHeader.Options.UseTextOptions = True
        Me.colStatus.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStatus.Caption = "وضعیت کالا"
        Me.colStatus.ColumnEdit = Me.RepositoryItemComboBox1
        Me.colStatus.FieldName = "Status"
        Me.colStatus.MinWidth = 100
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 4
        Me.colStatus.Width = 117
        '
        'colDescription
        '
        Me.colDescription.AppearanceCell.Options.UseTextOptions = True
        Me.colDescription.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDescription.AppearanceHeader.Options.UseTextOptions = True
        Me.colDescription.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDescription.Caption = "توضیحات"
        Me.colDescription.FieldName = "Description"
        Me.colDescription.MinWidth = 100
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 5
        Me.colDescription.Width = 117
        '
        'colInstallDate
        '
        Me.colInstallDate.AppearanceCell.Options.UseTextOptions = True
        Me.colInstallDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colInstallDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colInstallDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colInstallDate.Caption = "تاریخ نصب"
        Me.colInstallDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colInstallDate.FieldName = "InstallDate"
        Me.colInstallDate.MaxWidth = 84
        Me.colInstallDate.MinWidth = 84
        Me.colInstallDate.Name = "colInstallDate"
        Me.colInstallDate.Visible = True
        Me.colInstallDate.VisibleIndex = 6
        Me.colInstallDate.Width = 84
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "\d{4}/\d{2}/\d{2}"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colAssetNumber
        '
        Me.colAssetNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colAssetNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAssetNumber.AppearanceHeader.Options.UseTextOptions = True
        Me.colAssetNumber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAssetNumber.Caption = "کد اموال"
        Me.colAssetNumber.FieldName = "AssetNumber"
        Me.colAssetNumber.MinWidth = 100
        Me.colAssetNumber.Name = "colAssetNumber"
        Me.colAssetNumber.Visible = True
        Me.colAssetNumber.VisibleIndex = 3
        Me.colAssetNumber.Width = 117
        '
        'colSerialNumber
        '
        Me.colSerialNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colSerialNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colSerialNumber.AppearanceHeader.Options.UseTextOptions = True
        Me.colSerialNumber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSerialNumber.Caption = "شماره سریال"
        Me.colSerialNumber.FieldName = "SerialNumber"
        Me.colSerialNumber.MinWidth = 100
        Me.colSerialNumber.Name = "colSerialNumber"
        Me.colSerialNumber.Visible = True
        Me.colSerialNumber.VisibleIndex = 2
        Me.colSerialNumber.Width = 117
        '
        'colInstallPlace
        '
        Me.colInstallPlace.AppearanceCell.Options.UseTextOptions = True
        Me.colInstallPlace.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colInstallPlace.AppearanceHeader.Options.UseTextOptions = True
        Me.colInstallPlace.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colInstallPlace.Caption = "محل نصب"
        Me.colInstallPlace.FieldName = "InstallPlace"
        Me.colInstallPlace.Name = "colInstallPlace"
        Me.colInstallPlace.Visible = True
        Me.colInstallPlace.VisibleIndex = 7
        Me.colInstallPlace.Width = 89
        '
        'colServiceAlarmDays
        '
        Me.colServiceAlarmDays.AppearanceHeader.Options.UseTextOptions = True
        Me.colServiceAlarmDays.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colServiceAlarmDays.Caption = "ServiceAlarmDays"
        Me.colServiceAlarmDays.FieldName = "ServiceAlarmDays"
        Me.colServiceAlarmDays.Name = "colServiceAlarmDays"
        '
        'colInitialValue
        '
        Me.colInitialValue.AppearanceCell.Options.UseTextOptions = True
        Me.colInitialValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colInitialValue.AppearanceHeader.Options.UseTextOptions = True
        Me.colInitialValue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colInitialValue.Caption = "ارزش اولیه"
        Me.colInitialValue.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colInitialValue.FieldName = "InitialValue"
        Me.colInitialValue.MaxWidth = 150
        Me.colInitialValue.MinWidth = 80
        Me.colInitialValue.Name = "colInitialValue"
        Me.colInitialValue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "InitialValue", "{0:n0}")})
        Me.colInitialValue.Visible = True
        Me.colInitialValue.VisibleIndex = 8
        Me.colInitialValue.Width = 89
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "c"
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit2.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'colCurrentValue
        '
        Me.colCurrentValue.AppearanceCell.Options.UseTextOptions = True
        Me.colCurrentValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCurrentValue.AppearanceHeader.Options.UseTextOptions = True
        Me.colCurrentValue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCurrentValue.Caption = "ارزش فعلی"
        Me.colCurrentValue.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colCurrentValue.FieldName = "CurrentValue"
        Me.colCurrentValue.MaxWidth = 150
        Me.colCurrentValue.MinWidth = 80
        Me.colCurrentValue.Name = "colCurrentValue"
        Me.colCurrentValue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CurrentValue", "{0:n0}")})
        Me.colCurrentValue.Visible = True
        Me.colCurrentValue.VisibleIndex = 9
        Me.colCurrentValue.Width = 88
        '
        'colWarrantyDate
        '
        Me.colWarrantyDate.AppearanceCell.Options.UseTextOptions = True
        Me.colWarrantyDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colWarrantyDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colWarrantyDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWarrantyDate.Caption = "پایان تضمین"
        Me.colWarrantyDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colWarrantyDate.FieldName = "WarrantyDate"
        Me.colWarrantyDate.MaxWidth = 110
        Me.colWarrantyDate.MinWidth = 110
        Me.colWarrantyDate.Name = "colWarrantyDate"
        Me.colWarrantyDate.Visible = True
        Me.colWarrantyDate.VisibleIndex = 10
        Me.colWarrantyDate.Width = 110
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.LayoutControlItem3, Me.LayoutControlItem2, Me.EmptySpaceItem1, Me.LayoutControlItem1})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1143, 588)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.grdAssetsSerials
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(1123, 526)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnPrint
        Me.LayoutControlItem3.Location = New System.Drawing.Point(861, 526)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(120, 42)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(120, 42)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(120, 42)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnClose
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 526)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(149, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(149, 526)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(712, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnAcceptChanges
        Me.LayoutControlItem1.Location = New System.Drawing.Point(981, 526)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(142, 42)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(142, 42)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(142, 42)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(261, 274)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(621, 40)
        Me.FlyoutPanel1.TabIndex = 106
        '
        'lblMessage
        '
        Me.lblMessage.Appearance.Font = New System.Drawing.Font("B Titr", 12.0!)
        Me.lblMessage.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessage.Appearance.Options.UseFont = True
        Me.lblMessage.Appearance.Options.UseForeColor = True
        Me.lblMessage.Appearance.Options.UseTextOptions = True
        Me.lblMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(621, 40)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "در فرایند ویرایش گروهی سریالها، پیغام موفقیت آمیز بودن عملیات پس از پایان اجرای " &
    "تغییرات نمایش داده خواهد شد."
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"موجود", "فروخته شده", "مامور شده", "مستهلک", "اسقاط"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'optAssetsSerials
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1143, 588)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl2)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(610, 450)
        Me.Name = "optAssetsSerials"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مدیریت شماره های سریال کالاها"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.grdAssetsSerials, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewAssetsSerials, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdAssetsSerials As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewAssetsSerials As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAssetTypeTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colSerialNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInstallDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInstallPlace As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colServiceAlarmDays As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInitialValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWarrantyDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnAcceptChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colCurrentValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
End Class
