<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptResidenceChanges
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptResidenceChanges))
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbStatus = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.PersianDatePickerEndDate = New PersianDatePicker.PersianDatePicker()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatusID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxStatus = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colPersonCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditPersons = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenant = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitIDNew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditUnits = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdView = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesTypeIDView = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTopGroupView = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupView = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitleView = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChangeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PersianDatePickerStartDate = New PersianDatePicker.PersianDatePicker()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciEndDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemExport2Excel = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciEndDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(702, 462)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(180, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "بستن"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.btnSearch)
        Me.LayoutControl1.Controls.Add(Me.cmbStatus)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerEndDate)
        Me.LayoutControl1.Controls.Add(Me.grdResult)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerStartDate)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(966, 267, 450, 400)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(894, 512)
        Me.LayoutControl1.TabIndex = 101
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(702, 174)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(180, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl1
        Me.DropDownButtonPrint.TabIndex = 106
        Me.DropDownButtonPrint.Text = "چاپ"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(702, 132)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(180, 38)
        Me.btnSearch.StyleController = Me.LayoutControl1
        Me.btnSearch.TabIndex = 102
        Me.btnSearch.Text = "جستجو"
        '
        'cmbStatus
        '
        Me.cmbStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbStatus.EditValue = 0
        Me.cmbStatus.Location = New System.Drawing.Point(702, 108)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("همه", 0, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پيشنويس", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("منتظر تاييد 2", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("منتظر تاييد 1", 3, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("تاييد شده", 4, -1)})
        Me.cmbStatus.Size = New System.Drawing.Size(135, 20)
        Me.cmbStatus.StyleController = Me.LayoutControl1
        Me.cmbStatus.TabIndex = 101
        '
        'PersianDatePickerEndDate
        '
        Me.PersianDatePickerEndDate.EnterMoveNextControl = False
        Me.PersianDatePickerEndDate.LoadEmpty = False
        Me.PersianDatePickerEndDate.Location = New System.Drawing.Point(707, 69)
        Me.PersianDatePickerEndDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerEndDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerEndDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerEndDate.Name = "PersianDatePickerEndDate"
        Me.PersianDatePickerEndDate.ReadOnly = False
        Me.PersianDatePickerEndDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerEndDate.Serial = "2"
        Me.PersianDatePickerEndDate.Size = New System.Drawing.Size(160, 30)
        Me.PersianDatePickerEndDate.TabIndex = 100
        '
        'grdResult
        '
        Me.grdResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Hint = "ثبت رکورد جدید"
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو تغییرات"
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش رکورد جاری"
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Hint = "اعمال تغییرات"
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = "انتقال به اولین رکورد"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = "انتقال به آخرین رکورد"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = "انتقال به رکورد بعدی"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "انتقال به صفحه بعدی"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "انتقال به رکورد قبلی"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "انتقال به صفحه قبلی"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Hint = "پاک کردن رکورد جاری"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "رکورد %d از %d"
        Me.grdResult.Location = New System.Drawing.Point(12, 12)
        Me.grdResult.MainView = Me.GridView1
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEditUnits, Me.RepositoryItemSearchLookUpEditPersons, Me.RepositoryItemImageComboBoxStatus})
        Me.grdResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdResult.Size = New System.Drawing.Size(686, 488)
        Me.grdResult.TabIndex = 69
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coID, Me.colStatusID, Me.colPersonCount, Me.colPersonID, Me.colUnitIDNew, Me.colChangeDate})
        Me.GridView1.GridControl = Me.grdResult
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = "متن مورد جستجو را وارد نمایید..."
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsView.AllowCellMerge = True
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'coID
        '
        Me.coID.FieldName = "ID"
        Me.coID.Name = "coID"
        '
        'colStatusID
        '
        Me.colStatusID.AppearanceHeader.Options.UseTextOptions = True
        Me.colStatusID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStatusID.Caption = "وضعیت"
        Me.colStatusID.ColumnEdit = Me.RepositoryItemImageComboBoxStatus
        Me.colStatusID.FieldName = "RecordStatus"
        Me.colStatusID.Name = "colStatusID"
        Me.colStatusID.OptionsColumn.AllowEdit = False
        Me.colStatusID.OptionsColumn.AllowFocus = False
        Me.colStatusID.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colStatusID.OptionsColumn.ReadOnly = True
        Me.colStatusID.Visible = True
        Me.colStatusID.VisibleIndex = 3
        '
        'RepositoryItemImageComboBoxStatus
        '
        Me.RepositoryItemImageComboBoxStatus.AutoHeight = False
        Me.RepositoryItemImageComboBoxStatus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxStatus.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پيشنويس", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("منتظر تاييد 2", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("منتظر تاييد 1", CType(3, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("تاييد شده", CType(4, Byte), -1)})
        Me.RepositoryItemImageComboBoxStatus.Name = "RepositoryItemImageComboBoxStatus"
        '
        'colPersonCount
        '
        Me.colPersonCount.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonCount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonCount.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonCount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonCount.Caption = "تعداد اشخاص"
        Me.colPersonCount.FieldName = "Count"
        Me.colPersonCount.Name = "colPersonCount"
        Me.colPersonCount.OptionsColumn.AllowEdit = False
        Me.colPersonCount.OptionsColumn.AllowFocus = False
        Me.colPersonCount.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colPersonCount.OptionsColumn.ReadOnly = True
        Me.colPersonCount.OptionsFilter.AllowFilter = False
        Me.colPersonCount.Visible = True
        Me.colPersonCount.VisibleIndex = 4
        Me.colPersonCount.Width = 121
        '
        'colPersonID
        '
        Me.colPersonID.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonID.Caption = "شخص"
        Me.colPersonID.ColumnEdit = Me.RepositoryItemSearchLookUpEditPersons
        Me.colPersonID.FieldName = "PersonID"
        Me.colPersonID.Name = "colPersonID"
        Me.colPersonID.OptionsColumn.AllowEdit = False
        Me.colPersonID.OptionsColumn.AllowFocus = False
        Me.colPersonID.OptionsColumn.ReadOnly = True
        Me.colPersonID.Visible = True
        Me.colPersonID.VisibleIndex = 2
        '
        'RepositoryItemSearchLookUpEditPersons
        '
        Me.RepositoryItemSearchLookUpEditPersons.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditPersons.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditPersons.DisplayMember = "LastName"
        Me.RepositoryItemSearchLookUpEditPersons.Name = "RepositoryItemSearchLookUpEditPersons"
        Me.RepositoryItemSearchLookUpEditPersons.NullText = ""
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
        Me.colName.FieldName = "LastName"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        '
        'colOwner
        '
        Me.colOwner.Caption = "مالک"
        Me.colOwner.FieldName = "IsOwner"
        Me.colOwner.Name = "colOwner"
        Me.colOwner.Visible = True
        Me.colOwner.VisibleIndex = 1
        '
        'colTenant
        '
        Me.colTenant.Caption = "ساکن"
        Me.colTenant.FieldName = "IsTenant"
        Me.colTenant.Name = "colTenant"
        Me.colTenant.Visible = True
        Me.colTenant.VisibleIndex = 2
        '
        'colUnitIDNew
        '
        Me.colUnitIDNew.AppearanceCell.Options.UseTextOptions = True
        Me.colUnitIDNew.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnitIDNew.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitIDNew.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitIDNew.Caption = "واحد"
        Me.colUnitIDNew.ColumnEdit = Me.RepositoryItemSearchLookUpEditUnits
        Me.colUnitIDNew.FieldName = "UnitID"
        Me.colUnitIDNew.Name = "colUnitIDNew"
        Me.colUnitIDNew.OptionsColumn.AllowEdit = False
        Me.colUnitIDNew.OptionsColumn.AllowFocus = False
        Me.colUnitIDNew.OptionsColumn.ReadOnly = True
        Me.colUnitIDNew.Visible = True
        Me.colUnitIDNew.VisibleIndex = 1
        '
        'RepositoryItemSearchLookUpEditUnits
        '
        Me.RepositoryItemSearchLookUpEditUnits.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditUnits.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditUnits.DisplayMember = "Number"
        Me.RepositoryItemSearchLookUpEditUnits.Name = "RepositoryItemSearchLookUpEditUnits"
        Me.RepositoryItemSearchLookUpEditUnits.NullText = ""
        Me.RepositoryItemSearchLookUpEditUnits.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEditUnits.View = Me.RepositoryItemSearchLookUpEdit1View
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
        Me.colDuesTypeIDView.Caption = "نوع قلم"
        Me.colDuesTypeIDView.FieldName = "BillingTypeID"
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
        Me.colTopGroupView.Caption = "گروه اصلی"
        Me.colTopGroupView.FieldName = "ServiceGroup"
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
        Me.colGroupView.FieldName = "Category"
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
        'colChangeDate
        '
        Me.colChangeDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colChangeDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colChangeDate.Caption = "تاریخ"
        Me.colChangeDate.FieldName = "Date"
        Me.colChangeDate.Name = "colChangeDate"
        Me.colChangeDate.Visible = True
        Me.colChangeDate.VisibleIndex = 0
        '
        'PersianDatePickerStartDate
        '
        Me.PersianDatePickerStartDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersianDatePickerStartDate.EnterMoveNextControl = False
        Me.PersianDatePickerStartDate.LoadEmpty = False
        Me.PersianDatePickerStartDate.Location = New System.Drawing.Point(707, 35)
        Me.PersianDatePickerStartDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerStartDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerStartDate.MinimumSize = New System.Drawing.Size(120, 26)
        Me.PersianDatePickerStartDate.Name = "PersianDatePickerStartDate"
        Me.PersianDatePickerStartDate.ReadOnly = False
        Me.PersianDatePickerStartDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerStartDate.Serial = "2"
        Me.PersianDatePickerStartDate.Size = New System.Drawing.Size(160, 30)
        Me.PersianDatePickerStartDate.TabIndex = 0
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlGroup2, Me.LayoutControlItem7, Me.LayoutControlItem1, Me.LayoutControlItem4, Me.EmptySpaceItem1, Me.LayoutControlItem6})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(894, 512)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.grdResult
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(690, 492)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.lciEndDate})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(690, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(184, 96)
        Me.LayoutControlGroup2.Text = "تاریخ"
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PersianDatePickerStartDate
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(174, 34)
        Me.LayoutControlItem2.Text = "از"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(7, 13)
        '
        'lciEndDate
        '
        Me.lciEndDate.Control = Me.PersianDatePickerEndDate
        Me.lciEndDate.Location = New System.Drawing.Point(0, 34)
        Me.lciEndDate.Name = "lciEndDate"
        Me.lciEndDate.Size = New System.Drawing.Size(174, 34)
        Me.lciEndDate.Text = "تا"
        Me.lciEndDate.TextSize = New System.Drawing.Size(7, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnClose
        Me.LayoutControlItem7.Location = New System.Drawing.Point(690, 450)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(184, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.cmbStatus
        Me.LayoutControlItem1.Location = New System.Drawing.Point(690, 96)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(184, 24)
        Me.LayoutControlItem1.Text = "وضعیت"
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(40, 13)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnSearch
        Me.LayoutControlItem4.Location = New System.Drawing.Point(690, 120)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(184, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(690, 204)
        Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(184, 0)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(184, 10)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(184, 246)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem6.Location = New System.Drawing.Point(690, 162)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(184, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "فایل خروجی"
        Me.SaveFileDialog1.Filter = "XLSX Files |*.xlsx"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItemPrintGrid, Me.BarButtonItemExport2Excel})
        Me.BarManager1.MaxItemId = 2
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(894, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 512)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(894, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 512)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(894, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 512)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "چاپ"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "خروجی اکسل"
        Me.BarButtonItemExport2Excel.Id = 1
        Me.BarButtonItemExport2Excel.Name = "BarButtonItemExport2Excel"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'rptResidenceChanges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(894, 512)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(700, 400)
        Me.Name = "rptResidenceChanges"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گردش ساکنین"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciEndDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PersianDatePickerStartDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents grdResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatusID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditUnits As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIdView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesTypeIDView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTopGroupView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitleView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditPersons As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOwner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTenant As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitIDNew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChangeDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PersianDatePickerEndDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciEndDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents cmbStatus As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemImageComboBoxStatus As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExport2Excel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents DropDownButtonPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
End Class
