<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optCostRelatedDues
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optCostRelatedDues))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CalcEditCostValue = New DevExpress.XtraEditors.CalcEdit()
        Me.txtCostDate = New DevExpress.XtraEditors.TextEdit()
        Me.txtExpType = New DevExpress.XtraEditors.TextEdit()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbPayStatus = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.grdDues = New DevExpress.XtraGrid.GridControl()
        Me.grdviewDues = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDuesDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDueKindAsText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaidAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemainigAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditDueFor = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdditionalTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesKindId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitIdnew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaidDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FlyoutPanel2 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessageParentIsSelected = New DevExpress.XtraEditors.LabelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCostDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPayStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewDues, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LayoutControl1.Controls.Add(Me.cmbPayStatus)
        Me.LayoutControl1.Controls.Add(Me.btnList)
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
        Me.CalcEditCostValue.Size = New System.Drawing.Size(147, 20)
        Me.CalcEditCostValue.StyleController = Me.LayoutControl1
        Me.CalcEditCostValue.TabIndex = 94
        '
        'txtCostDate
        '
        Me.txtCostDate.EditValue = ""
        Me.txtCostDate.Location = New System.Drawing.Point(10, 52)
        Me.txtCostDate.Name = "txtCostDate"
        Me.txtCostDate.Properties.Mask.EditMask = "0000/00/00"
        Me.txtCostDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCostDate.Properties.ReadOnly = True
        Me.txtCostDate.Size = New System.Drawing.Size(147, 20)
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
        Me.txtExpType.Size = New System.Drawing.Size(147, 20)
        Me.txtExpType.StyleController = Me.LayoutControl1
        Me.txtExpType.TabIndex = 94
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(7, 169)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(226, 38)
        Me.btnPrint.StyleController = Me.LayoutControl1
        Me.btnPrint.TabIndex = 93
        Me.btnPrint.Text = "چاپ"
        '
        'cmbPayStatus
        '
        Me.cmbPayStatus.EditValue = CType(4, Byte)
        Me.cmbPayStatus.Location = New System.Drawing.Point(7, 103)
        Me.cmbPayStatus.Name = "cmbPayStatus"
        Me.cmbPayStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPayStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("همه", CType(4, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پرداختی", CType(6, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پرداخت نشده", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پرداخت شده", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پرداخت جزئی", CType(5, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("عودت داده شده", CType(3, Byte), -1)})
        Me.cmbPayStatus.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPayStatus.Size = New System.Drawing.Size(153, 20)
        Me.cmbPayStatus.StyleController = Me.LayoutControl1
        Me.cmbPayStatus.TabIndex = 94
        '
        'btnList
        '
        Me.btnList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnList.Image = CType(resources.GetObject("btnList.Image"), System.Drawing.Image)
        Me.btnList.Location = New System.Drawing.Point(7, 127)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(226, 38)
        Me.btnList.StyleController = Me.LayoutControl1
        Me.btnList.TabIndex = 85
        Me.btnList.Text = "نمایش"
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
        Me.btnClose.Text = "بستن"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.EmptySpaceItem4, Me.LayoutControlItem15, Me.LayoutControlItem3, Me.LayoutControlItem2, Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(240, 588)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnList
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(230, 42)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 204)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(230, 332)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem15.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem15.Control = Me.cmbPayStatus
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(230, 24)
        Me.LayoutControlItem15.Text = "وضعیت پرداخت :"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(70, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnPrint
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 162)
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
        Me.LayoutControlGroup2.Text = "اطلاعات هزینه"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.txtExpType
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(224, 24)
        Me.LayoutControlItem1.Text = "نوع هزینه:"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(70, 13)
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
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(70, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.CalcEditCostValue
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(224, 24)
        Me.LayoutControlItem5.Text = "مبلغ"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(70, 13)
        '
        'grdDues
        '
        Me.grdDues.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdDues.EmbeddedNavigator.Buttons.Append.Hint = "افزودن"
        Me.grdDues.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdDues.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو عملیات"
        Me.grdDues.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdDues.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdDues.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdDues.EmbeddedNavigator.Buttons.EndEdit.Hint = "ثبت تغییرات"
        Me.grdDues.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdDues.EmbeddedNavigator.Buttons.First.Hint = "اولین رکورد"
        Me.grdDues.EmbeddedNavigator.Buttons.Last.Hint = "آخرین رکورد"
        Me.grdDues.EmbeddedNavigator.Buttons.Next.Hint = "رکورد بعدی"
        Me.grdDues.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.grdDues.EmbeddedNavigator.Buttons.Prev.Hint = "رکورد قبلی"
        Me.grdDues.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.grdDues.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdDues.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdDues.EmbeddedNavigator.TextStringFormat = "{0} از {1}"
        Me.grdDues.Location = New System.Drawing.Point(0, 0)
        Me.grdDues.MainView = Me.grdviewDues
        Me.grdDues.Name = "grdDues"
        Me.grdDues.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemSearchLookUpEditDueFor})
        Me.grdDues.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdDues.Size = New System.Drawing.Size(943, 588)
        Me.grdDues.TabIndex = 13
        Me.grdDues.UseEmbeddedNavigator = True
        Me.grdDues.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewDues})
        '
        'grdviewDues
        '
        Me.grdviewDues.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.grdviewDues.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewDues.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewDues.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.AppearancePrint.GroupRow.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewDues.AppearancePrint.GroupRow.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewDues.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewDues.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDues.AppearancePrint.Row.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewDues.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewDues.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewDues.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewDues.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDuesDate, Me.colAmount, Me.colUnitName, Me.colDueKindAsText, Me.colPaidAmount, Me.colRemainigAmount, Me.colComment, Me.colPersonID, Me.colID, Me.colAdditionalTitle, Me.colDuesKindId, Me.colUnitIdnew, Me.colDuesTypeId, Me.colPersonName, Me.colPaidDate})
        Me.grdviewDues.GridControl = Me.grdDues
        Me.grdviewDues.GroupPanelText = "گروه بندی را در اینجا کشیده و رها کنید"
        Me.grdviewDues.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", Nothing, "مبلغ!"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PaidAmount", Nothing, "پرداخت شده!"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RemainigAmount", Nothing, "باقیمانده!")})
        Me.grdviewDues.Name = "grdviewDues"
        Me.grdviewDues.OptionsFind.AlwaysVisible = True
        Me.grdviewDues.OptionsFind.FindNullPrompt = "جستجو..."
        Me.grdviewDues.OptionsFind.ShowCloseButton = False
        Me.grdviewDues.OptionsPrint.PrintFilterInfo = True
        Me.grdviewDues.OptionsSelection.MultiSelect = True
        Me.grdviewDues.OptionsView.ColumnAutoWidth = False
        Me.grdviewDues.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewDues.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewDues.OptionsView.RowAutoHeight = True
        Me.grdviewDues.OptionsView.ShowFooter = True
        Me.grdviewDues.OptionsView.ShowGroupPanel = False
        '
        'colDuesDate
        '
        Me.colDuesDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colDuesDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDuesDate.Caption = "تاریخ"
        Me.colDuesDate.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colDuesDate.FieldName = "DuesDate"
        Me.colDuesDate.MaxWidth = 84
        Me.colDuesDate.MinWidth = 84
        Me.colDuesDate.Name = "colDuesDate"
        Me.colDuesDate.OptionsColumn.AllowEdit = False
        Me.colDuesDate.OptionsColumn.AllowFocus = False
        Me.colDuesDate.OptionsColumn.ReadOnly = True
        Me.colDuesDate.Visible = True
        Me.colDuesDate.VisibleIndex = 0
        Me.colDuesDate.Width = 84
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "مبلغ"
        Me.colAmount.DisplayFormat.FormatString = "n0"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.MaxWidth = 200
        Me.colAmount.MinWidth = 80
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowFocus = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "#,#0")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 5
        Me.colAmount.Width = 81
        '
        'colUnitName
        '
        Me.colUnitName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitName.Caption = "واحد"
        Me.colUnitName.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colUnitName.FieldName = "UnitName"
        Me.colUnitName.MaxWidth = 60
        Me.colUnitName.MinWidth = 60
        Me.colUnitName.Name = "colUnitName"
        Me.colUnitName.OptionsColumn.AllowEdit = False
        Me.colUnitName.OptionsColumn.AllowFocus = False
        Me.colUnitName.OptionsColumn.ReadOnly = True
        Me.colUnitName.Visible = True
        Me.colUnitName.VisibleIndex = 1
        Me.colUnitName.Width = 60
        '
        'colDueKindAsText
        '
        Me.colDueKindAsText.AppearanceHeader.Options.UseTextOptions = True
        Me.colDueKindAsText.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDueKindAsText.Caption = "عنوان"
        Me.colDueKindAsText.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colDueKindAsText.FieldName = "DueKindAsText"
        Me.colDueKindAsText.MaxWidth = 200
        Me.colDueKindAsText.MinWidth = 80
        Me.colDueKindAsText.Name = "colDueKindAsText"
        Me.colDueKindAsText.OptionsColumn.AllowEdit = False
        Me.colDueKindAsText.OptionsColumn.AllowFocus = False
        Me.colDueKindAsText.OptionsColumn.ReadOnly = True
        Me.colDueKindAsText.Visible = True
        Me.colDueKindAsText.VisibleIndex = 3
        Me.colDueKindAsText.Width = 86
        '
        'colPaidAmount
        '
        Me.colPaidAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colPaidAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPaidAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaidAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaidAmount.Caption = "پرداختی"
        Me.colPaidAmount.DisplayFormat.FormatString = "n0"
        Me.colPaidAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPaidAmount.FieldName = "PaidAmount"
        Me.colPaidAmount.MaxWidth = 200
        Me.colPaidAmount.MinWidth = 80
        Me.colPaidAmount.Name = "colPaidAmount"
        Me.colPaidAmount.OptionsColumn.AllowEdit = False
        Me.colPaidAmount.OptionsColumn.AllowFocus = False
        Me.colPaidAmount.OptionsColumn.ReadOnly = True
        Me.colPaidAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PaidAmount", "#,#0")})
        Me.colPaidAmount.Visible = True
        Me.colPaidAmount.VisibleIndex = 6
        Me.colPaidAmount.Width = 81
        '
        'colRemainigAmount
        '
        Me.colRemainigAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colRemainigAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRemainigAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colRemainigAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRemainigAmount.Caption = "باقیمانده"
        Me.colRemainigAmount.DisplayFormat.FormatString = "n0"
        Me.colRemainigAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRemainigAmount.FieldName = "RemainigAmount"
        Me.colRemainigAmount.MaxWidth = 200
        Me.colRemainigAmount.MinWidth = 80
        Me.colRemainigAmount.Name = "colRemainigAmount"
        Me.colRemainigAmount.OptionsColumn.AllowEdit = False
        Me.colRemainigAmount.OptionsColumn.AllowFocus = False
        Me.colRemainigAmount.OptionsColumn.ReadOnly = True
        Me.colRemainigAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RemainigAmount", "#,#0")})
        Me.colRemainigAmount.Visible = True
        Me.colRemainigAmount.VisibleIndex = 7
        Me.colRemainigAmount.Width = 81
        '
        'colComment
        '
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = "شرح"
        Me.colComment.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colComment.FieldName = "Comment"
        Me.colComment.MaxWidth = 200
        Me.colComment.Name = "colComment"
        Me.colComment.OptionsColumn.AllowEdit = False
        Me.colComment.OptionsColumn.AllowFocus = False
        Me.colComment.OptionsColumn.ReadOnly = True
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 9
        Me.colComment.Width = 76
        '
        'colPersonID
        '
        Me.colPersonID.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonID.Caption = "گیرنده"
        Me.colPersonID.ColumnEdit = Me.RepositoryItemSearchLookUpEditDueFor
        Me.colPersonID.FieldName = "PersonID"
        Me.colPersonID.Name = "colPersonID"
        Me.colPersonID.OptionsColumn.AllowEdit = False
        Me.colPersonID.OptionsColumn.AllowFocus = False
        Me.colPersonID.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemSearchLookUpEditDueFor
        '
        Me.RepositoryItemSearchLookUpEditDueFor.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditDueFor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditDueFor.DisplayMember = "Name"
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
        'colAdditionalTitle
        '
        Me.colAdditionalTitle.Caption = "شرح سند"
        Me.colAdditionalTitle.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colAdditionalTitle.FieldName = "AdditionalTitle"
        Me.colAdditionalTitle.MinWidth = 100
        Me.colAdditionalTitle.Name = "colAdditionalTitle"
        Me.colAdditionalTitle.OptionsColumn.AllowEdit = False
        Me.colAdditionalTitle.OptionsColumn.AllowFocus = False
        Me.colAdditionalTitle.OptionsColumn.ReadOnly = True
        Me.colAdditionalTitle.Visible = True
        Me.colAdditionalTitle.VisibleIndex = 4
        Me.colAdditionalTitle.Width = 100
        '
        'colDuesKindId
        '
        Me.colDuesKindId.Caption = "DuesKindId"
        Me.colDuesKindId.FieldName = "DuesKindId"
        Me.colDuesKindId.Name = "colDuesKindId"
        '
        'colUnitIdnew
        '
        Me.colUnitIdnew.Caption = "UnitId"
        Me.colUnitIdnew.FieldName = "UnitId"
        Me.colUnitIdnew.Name = "colUnitIdnew"
        '
        'colDuesTypeId
        '
        Me.colDuesTypeId.Caption = "DuesTypeId"
        Me.colDuesTypeId.FieldName = "DuesTypeId"
        Me.colDuesTypeId.Name = "colDuesTypeId"
        '
        'colPersonName
        '
        Me.colPersonName.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonName.Caption = "گیرنده"
        Me.colPersonName.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPersonName.FieldName = "PersonName"
        Me.colPersonName.MinWidth = 100
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.OptionsColumn.AllowEdit = False
        Me.colPersonName.OptionsColumn.AllowFocus = False
        Me.colPersonName.OptionsColumn.ReadOnly = True
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 2
        Me.colPersonName.Width = 100
        '
        'colPaidDate
        '
        Me.colPaidDate.Caption = "سررسید"
        Me.colPaidDate.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colPaidDate.FieldName = "PaidDate"
        Me.colPaidDate.MaxWidth = 84
        Me.colPaidDate.MinWidth = 84
        Me.colPaidDate.Name = "colPaidDate"
        Me.colPaidDate.OptionsColumn.AllowEdit = False
        Me.colPaidDate.OptionsColumn.AllowFocus = False
        Me.colPaidDate.OptionsColumn.ReadOnly = True
        Me.colPaidDate.Visible = True
        Me.colPaidDate.VisibleIndex = 8
        Me.colPaidDate.Width = 84
        '
        'FlyoutPanel2
        '
        Me.FlyoutPanel2.Controls.Add(Me.lblMessageParentIsSelected)
        Me.FlyoutPanel2.Location = New System.Drawing.Point(195, 274)
        Me.FlyoutPanel2.Name = "FlyoutPanel2"
        Me.FlyoutPanel2.Options.AnchorType = DevExpress.Utils.Win.PopupToolWindowAnchor.Center
        Me.FlyoutPanel2.Options.CloseOnOuterClick = True
        Me.FlyoutPanel2.Size = New System.Drawing.Size(259, 40)
        Me.FlyoutPanel2.TabIndex = 92
        '
        'lblMessageParentIsSelected
        '
        Me.lblMessageParentIsSelected.Appearance.Font = New System.Drawing.Font("B Nazanin", 12.0!)
        Me.lblMessageParentIsSelected.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessageParentIsSelected.Appearance.Options.UseFont = True
        Me.lblMessageParentIsSelected.Appearance.Options.UseForeColor = True
        Me.lblMessageParentIsSelected.Appearance.Options.UseTextOptions = True
        Me.lblMessageParentIsSelected.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessageParentIsSelected.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMessageParentIsSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessageParentIsSelected.Location = New System.Drawing.Point(0, 0)
        Me.lblMessageParentIsSelected.Name = "lblMessageParentIsSelected"
        Me.lblMessageParentIsSelected.Size = New System.Drawing.Size(259, 40)
        Me.lblMessageParentIsSelected.TabIndex = 1
        Me.lblMessageParentIsSelected.Text = "شناسه مادر در فرم نصب شده است."
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.IsSplitterFixed = True
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.LayoutControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.grdDues)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1188, 588)
        Me.SplitContainerControl1.SplitterPosition = 240
        Me.SplitContainerControl1.TabIndex = 93
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'optCostRelatedDues
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1188, 588)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.FlyoutPanel2)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(610, 450)
        Me.Name = "optCostRelatedDues"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "hh"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCostDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExpType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPayStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewDues, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents grdDues As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewDues As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDuesDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDueKindAsText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaidAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colPersonID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditDueFor As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colRemainigAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdditionalTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesKindId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitIdnew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesTypeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents FlyoutPanel2 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMessageParentIsSelected As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPayStatus As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents colPaidDate As DevExpress.XtraGrid.Columns.GridColumn
    Public WithEvents txtExpType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtCostDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditCostValue As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
End Class
