<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optCostRelatedAssets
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optCostRelatedAssets))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CalcEditCostValue = New DevExpress.XtraEditors.CalcEdit()
        Me.txtCostDate = New DevExpress.XtraEditors.TextEdit()
        Me.txtExpType = New DevExpress.XtraEditors.TextEdit()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.grdAssets = New DevExpress.XtraGrid.GridControl()
        Me.grdviewAssets = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTopGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSerialNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemSearchLookUpEditDueFor = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FlyoutPanel2 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessageParentIsSelected = New DevExpress.XtraEditors.LabelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCostDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditDueFor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel2.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.CalcEditCostValue)
        Me.LayoutControl1.Controls.Add(Me.txtCostDate)
        Me.LayoutControl1.Controls.Add(Me.txtExpType)
        Me.LayoutControl1.Controls.Add(Me.btnPrint)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(973, 192, 253, 367)
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(240, 588)
        Me.LayoutControl1.TabIndex = 4
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CalcEditCostValue
        '
        Me.CalcEditCostValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditCostValue.Location = New System.Drawing.Point(10, 76)
        Me.CalcEditCostValue.Name = "CalcEditCostValue"
        Me.CalcEditCostValue.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditCostValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditCostValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.CalcEditCostValue.Properties.DisplayFormat.FormatString = "n0"
        Me.CalcEditCostValue.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEditCostValue.Properties.Mask.EditMask = "n0"
        Me.CalcEditCostValue.Properties.ReadOnly = True
        Me.CalcEditCostValue.Size = New System.Drawing.Size(173, 20)
        Me.CalcEditCostValue.StyleController = Me.LayoutControl1
        Me.CalcEditCostValue.TabIndex = 94
        '
        'txtCostDate
        '
        Me.txtCostDate.EditValue = ""
        Me.txtCostDate.Location = New System.Drawing.Point(10, 52)
        Me.txtCostDate.Name = "txtCostDate"
        Me.txtCostDate.Properties.Mask.EditMask = "d"
        Me.txtCostDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCostDate.Properties.ReadOnly = True
        Me.txtCostDate.Size = New System.Drawing.Size(173, 20)
        Me.txtCostDate.StyleController = Me.LayoutControl1
        Me.txtCostDate.TabIndex = 94
        '
        'txtExpType
        '
        Me.txtExpType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExpType.EditValue = ""
        Me.txtExpType.Location = New System.Drawing.Point(10, 28)
        Me.txtExpType.Name = "txtExpType"
        Me.txtExpType.Properties.ReadOnly = True
        Me.txtExpType.Size = New System.Drawing.Size(173, 20)
        Me.txtExpType.StyleController = Me.LayoutControl1
        Me.txtExpType.TabIndex = 94
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(7, 103)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(226, 38)
        Me.btnPrint.StyleController = Me.LayoutControl1
        Me.btnPrint.TabIndex = 93
        Me.btnPrint.Text = "گزارش"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(7, 543)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(226, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "خروج"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem4, Me.LayoutControlItem3, Me.LayoutControlItem2, Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(240, 588)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 138)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(230, 398)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnPrint
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(230, 42)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnClose
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 536)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(230, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem4, Me.LayoutControlItem5})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(230, 96)
        Me.LayoutControlGroup2.Text = "مشخصات هزینه"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.txtExpType
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(224, 24)
        Me.LayoutControlItem1.Text = "نوع:"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(44, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.txtCostDate
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(224, 24)
        Me.LayoutControlItem4.Text = "تاریخ هزینه:"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(44, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.CalcEditCostValue
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(224, 24)
        Me.LayoutControlItem5.Text = "مبلغ:"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(44, 13)
        '
        'grdAssets
        '
        Me.grdAssets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdAssets.EmbeddedNavigator.Buttons.Append.Hint = "افزودن لیست"
        Me.grdAssets.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdAssets.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو اعمال"
        Me.grdAssets.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdAssets.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdAssets.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdAssets.EmbeddedNavigator.Buttons.EndEdit.Hint = "اعمال تغییرات"
        Me.grdAssets.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdAssets.EmbeddedNavigator.Buttons.First.Hint = "نخستین"
        Me.grdAssets.EmbeddedNavigator.Buttons.Last.Hint = "آخرین"
        Me.grdAssets.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdAssets.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.grdAssets.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdAssets.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.grdAssets.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdAssets.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdAssets.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdAssets.Location = New System.Drawing.Point(0, 0)
        Me.grdAssets.MainView = Me.grdviewAssets
        Me.grdAssets.Name = "grdAssets"
        Me.grdAssets.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemSearchLookUpEditDueFor})
        Me.grdAssets.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdAssets.Size = New System.Drawing.Size(943, 588)
        Me.grdAssets.TabIndex = 13
        Me.grdAssets.UseEmbeddedNavigator = True
        Me.grdAssets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewAssets})
        '
        'grdviewAssets
        '
        Me.grdviewAssets.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.grdviewAssets.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssets.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewAssets.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssets.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.grdviewAssets.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewAssets.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewAssets.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssets.AppearancePrint.GroupRow.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewAssets.AppearancePrint.GroupRow.Options.UseFont = True
        Me.grdviewAssets.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewAssets.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewAssets.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.grdviewAssets.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewAssets.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewAssets.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewAssets.AppearancePrint.Row.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.grdviewAssets.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewAssets.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewAssets.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewAssets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colTopGroup, Me.colGroup, Me.colTitle, Me.colCountAmount, Me.colAssetNumber, Me.colSerialNumber})
        Me.grdviewAssets.GridControl = Me.grdAssets
        Me.grdviewAssets.GroupPanelText = "لطفا فیلد مورد  نظر  را به این قسمت  کشیده و رها کنید تا گروه بندی  براساس آن ان" &
    "جام شود"
        Me.grdviewAssets.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "CountFund", Nothing, "تعداد اقلام:{0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DebtorsLedger.Debtor", Nothing, "جمع بدهکاران:{0}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DebtorsLedger.Credit", Nothing, "جمع بستانکاران:{0}")})
        Me.grdviewAssets.Name = "grdviewAssets"
        Me.grdviewAssets.OptionsFind.AlwaysVisible = True
        Me.grdviewAssets.OptionsFind.FindNullPrompt = "عبارت جستجو را وارد کنید..."
        Me.grdviewAssets.OptionsFind.ShowCloseButton = False
        Me.grdviewAssets.OptionsPrint.PrintFilterInfo = True
        Me.grdviewAssets.OptionsSelection.MultiSelect = True
        Me.grdviewAssets.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewAssets.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewAssets.OptionsView.RowAutoHeight = True
        Me.grdviewAssets.OptionsView.ShowFooter = True
        Me.grdviewAssets.OptionsView.ShowGroupPanel = False
        '
        'colID
        '
        Me.colID.AppearanceCell.Options.UseTextOptions = True
        Me.colID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colID.Caption = "شناسه"
        Me.colID.FieldName = "ID"
        Me.colID.MaxWidth = 80
        Me.colID.MinWidth = 40
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.OptionsColumn.ReadOnly = True
        Me.colID.OptionsFilter.AllowFilter = False
        Me.colID.Width = 40
        '
        'colTopGroup
        '
        Me.colTopGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTopGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colTopGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTopGroup.Caption = "نوع"
        Me.colTopGroup.FieldName = "TopAssetGroup.Title"
        Me.colTopGroup.MinWidth = 100
        Me.colTopGroup.Name = "colTopGroup"
        Me.colTopGroup.OptionsColumn.AllowEdit = False
        Me.colTopGroup.OptionsColumn.AllowFocus = False
        Me.colTopGroup.OptionsColumn.ReadOnly = True
        Me.colTopGroup.Visible = True
        Me.colTopGroup.VisibleIndex = 0
        Me.colTopGroup.Width = 100
        '
        'colGroup
        '
        Me.colGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroup.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroup.Caption = "گروه"
        Me.colGroup.FieldName = "AssetGroup.Title"
        Me.colGroup.MinWidth = 100
        Me.colGroup.Name = "colGroup"
        Me.colGroup.OptionsColumn.AllowEdit = False
        Me.colGroup.OptionsColumn.AllowFocus = False
        Me.colGroup.OptionsColumn.ReadOnly = True
        Me.colGroup.Visible = True
        Me.colGroup.VisibleIndex = 1
        Me.colGroup.Width = 100
        '
        'colTitle
        '
        Me.colTitle.AppearanceCell.Options.UseTextOptions = True
        Me.colTitle.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.colTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTitle.Caption = "عنوان"
        Me.colTitle.FieldName = "Title"
        Me.colTitle.MinWidth = 100
        Me.colTitle.Name = "colTitle"
        Me.colTitle.OptionsColumn.AllowEdit = False
        Me.colTitle.OptionsColumn.AllowFocus = False
        Me.colTitle.OptionsColumn.ReadOnly = True
        Me.colTitle.Visible = True
        Me.colTitle.VisibleIndex = 2
        Me.colTitle.Width = 100
        '
        'colCountAmount
        '
        Me.colCountAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colCountAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCountAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colCountAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCountAmount.Caption = "تعداد/مقدار"
        Me.colCountAmount.FieldName = "CountAmount"
        Me.colCountAmount.Name = "colCountAmount"
        Me.colCountAmount.OptionsColumn.AllowEdit = False
        Me.colCountAmount.OptionsColumn.AllowFocus = False
        Me.colCountAmount.OptionsColumn.ReadOnly = True
        Me.colCountAmount.Visible = True
        Me.colCountAmount.VisibleIndex = 3
        '
        'colAssetNumber
        '
        Me.colAssetNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colAssetNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAssetNumber.AppearanceHeader.Options.UseTextOptions = True
        Me.colAssetNumber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAssetNumber.Caption = "شماره اموال"
        Me.colAssetNumber.FieldName = "AssetNumber"
        Me.colAssetNumber.MinWidth = 100
        Me.colAssetNumber.Name = "colAssetNumber"
        Me.colAssetNumber.OptionsColumn.AllowEdit = False
        Me.colAssetNumber.OptionsColumn.AllowFocus = False
        Me.colAssetNumber.OptionsColumn.ReadOnly = True
        Me.colAssetNumber.Visible = True
        Me.colAssetNumber.VisibleIndex = 5
        Me.colAssetNumber.Width = 100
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
        Me.colSerialNumber.OptionsColumn.AllowEdit = False
        Me.colSerialNumber.OptionsColumn.AllowFocus = False
        Me.colSerialNumber.OptionsColumn.ReadOnly = True
        Me.colSerialNumber.Visible = True
        Me.colSerialNumber.VisibleIndex = 4
        Me.colSerialNumber.Width = 100
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'RepositoryItemSearchLookUpEditDueFor
        '
        Me.RepositoryItemSearchLookUpEditDueFor.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditDueFor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditDueFor.DisplayMember = "Title"
        Me.RepositoryItemSearchLookUpEditDueFor.Name = "RepositoryItemSearchLookUpEditDueFor"
        Me.RepositoryItemSearchLookUpEditDueFor.NullText = ""
        Me.RepositoryItemSearchLookUpEditDueFor.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEditDueFor.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'FlyoutPanel2
        '
        Me.FlyoutPanel2.Controls.Add(Me.lblMessageParentIsSelected)
        Me.FlyoutPanel2.Location = New System.Drawing.Point(195, 274)
        Me.FlyoutPanel2.Name = "FlyoutPanel2"
        Me.FlyoutPanel2.Options.AnchorType = DevExpress.Utils.Win.PopupToolWindowAnchor.Manual
        Me.FlyoutPanel2.Options.CloseOnOuterClick = True
        Me.FlyoutPanel2.Size = New System.Drawing.Size(259, 40)
        Me.FlyoutPanel2.TabIndex = 92
        '
        'lblMessageParentIsSelected
        '
        Me.lblMessageParentIsSelected.Appearance.Font = New System.Drawing.Font("B Yekan", 12.0!)
        Me.lblMessageParentIsSelected.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessageParentIsSelected.Appearance.Options.UseFont = True
        Me.lblMessageParentIsSelected.Appearance.Options.UseForeColor = True
        Me.lblMessageParentIsSelected.Appearance.Options.UseTextOptions = True
        Me.lblMessageParentIsSelected.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessageParentIsSelected.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMessageParentIsSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessageParentIsSelected.Location = New System.Drawing.Point(0, 0)
        Me.lblMessageParentIsSelected.Name = "lblMessageParentIsSelected"
        Me.lblMessageParentIsSelected.Size = New System.Drawing.Size(259, 40)
        Me.lblMessageParentIsSelected.TabIndex = 1
        Me.lblMessageParentIsSelected.Text = "با موفقیت در سامانه ذخیره شد"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.IsSplitterFixed = True
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LayoutControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.grdAssets)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1188, 588)
        Me.SplitContainerControl1.SplitterPosition = 240
        Me.SplitContainerControl1.TabIndex = 93
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'optCostRelatedAssets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1188, 588)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.FlyoutPanel2)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(610, 450)
        Me.Name = "optCostRelatedAssets"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "اموال مرتبط با هزینه"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCostDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExpType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditDueFor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdAssets As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewAssets As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTopGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemSearchLookUpEditDueFor As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents FlyoutPanel2 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMessageParentIsSelected As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents colSerialNumber As DevExpress.XtraGrid.Columns.GridColumn
    Public WithEvents txtExpType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtCostDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditCostValue As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colCountAmount As DevExpress.XtraGrid.Columns.GridColumn
End Class
