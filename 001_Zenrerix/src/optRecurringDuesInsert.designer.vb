<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optRecurringDuesInsert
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optRecurringDuesInsert))
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtAddTitle = New DevExpress.XtraEditors.TextEdit()
        Me.chkUseThisText4AddTitle = New DevExpress.XtraEditors.CheckEdit()
        Me.btnManage = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInsert = New DevExpress.XtraEditors.SimpleButton()
        Me.chkSpecDeadline = New DevExpress.XtraEditors.CheckEdit()
        Me.PersianDatePickerSpecDeadline = New PersianDatePicker.PersianDatePicker()
        Me.cmbAutoPayCondition = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkAutoPay = New DevExpress.XtraEditors.CheckEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesKindID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditInc = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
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
        Me.colAdditionalTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComments = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.PersianDatePickerInsertDate = New PersianDatePicker.PersianDatePicker()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAutoPayCondition = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSpecDeadlineDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblSMSWillBeSent = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAddTitleText = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsSendSMS = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciSendSMS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtAddTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseThisText4AddTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSpecDeadline.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAutoPayCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAutoPay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditInc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxPersonUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAutoPayCondition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSpecDeadlineDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSMSWillBeSent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAddTitleText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.tsSendSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 462)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "بستن"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.txtAddTitle)
        Me.LayoutControl1.Controls.Add(Me.chkUseThisText4AddTitle)
        Me.LayoutControl1.Controls.Add(Me.btnManage)
        Me.LayoutControl1.Controls.Add(Me.btnInsert)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.chkSpecDeadline)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerSpecDeadline)
        Me.LayoutControl1.Controls.Add(Me.cmbAutoPayCondition)
        Me.LayoutControl1.Controls.Add(Me.chkAutoPay)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerInsertDate)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(966, 267, 450, 400)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(856, 512)
        Me.LayoutControl1.TabIndex = 101
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'txtAddTitle
        '
        Me.txtAddTitle.Location = New System.Drawing.Point(138, 12)
        Me.txtAddTitle.Name = "txtAddTitle"
        Me.txtAddTitle.Size = New System.Drawing.Size(211, 20)
        Me.txtAddTitle.StyleController = Me.LayoutControl1
        Me.txtAddTitle.TabIndex = 104
        '
        'chkUseThisText4AddTitle
        '
        Me.chkUseThisText4AddTitle.AutoSizeInLayoutControl = True
        Me.chkUseThisText4AddTitle.Location = New System.Drawing.Point(353, 12)
        Me.chkUseThisText4AddTitle.Name = "chkUseThisText4AddTitle"
        Me.chkUseThisText4AddTitle.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkUseThisText4AddTitle.Properties.Appearance.Options.UseFont = True
        Me.chkUseThisText4AddTitle.Properties.Appearance.Options.UseTextOptions = True
        Me.chkUseThisText4AddTitle.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkUseThisText4AddTitle.Properties.Caption = "استفاده از متن دیگری به عنوان عنوان دیگر وجه:"
        Me.chkUseThisText4AddTitle.Size = New System.Drawing.Size(251, 25)
        Me.chkUseThisText4AddTitle.StyleController = Me.LayoutControl1
        Me.chkUseThisText4AddTitle.TabIndex = 103
        '
        'btnManage
        '
        Me.btnManage.Image = CType(resources.GetObject("btnManage.Image"), System.Drawing.Image)
        Me.btnManage.Location = New System.Drawing.Point(12, 12)
        Me.btnManage.Name = "btnManage"
        Me.btnManage.Size = New System.Drawing.Size(40, 38)
        Me.btnManage.StyleController = Me.LayoutControl1
        Me.btnManage.TabIndex = 101
        Me.btnManage.ToolTip = "تعیین خودکار وجوه مکرر"
        '
        'btnInsert
        '
        Me.btnInsert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsert.Image = CType(resources.GetObject("btnInsert.Image"), System.Drawing.Image)
        Me.btnInsert.Location = New System.Drawing.Point(746, 457)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(98, 43)
        Me.btnInsert.StyleController = Me.LayoutControl1
        Me.btnInsert.TabIndex = 1
        Me.btnInsert.Text = "ثبت"
        '
        'chkSpecDeadline
        '
        Me.chkSpecDeadline.AutoSizeInLayoutControl = True
        Me.chkSpecDeadline.Location = New System.Drawing.Point(746, 428)
        Me.chkSpecDeadline.Name = "chkSpecDeadline"
        Me.chkSpecDeadline.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkSpecDeadline.Properties.Appearance.Options.UseFont = True
        Me.chkSpecDeadline.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSpecDeadline.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSpecDeadline.Properties.Caption = "مهلت پرداخت خاص:"
        Me.chkSpecDeadline.Size = New System.Drawing.Size(98, 25)
        Me.chkSpecDeadline.StyleController = Me.LayoutControl1
        Me.chkSpecDeadline.TabIndex = 99
        '
        'PersianDatePickerSpecDeadline
        '
        Me.PersianDatePickerSpecDeadline.EnterMoveNextControl = False
        Me.PersianDatePickerSpecDeadline.LoadEmpty = False
        Me.PersianDatePickerSpecDeadline.Location = New System.Drawing.Point(616, 428)
        Me.PersianDatePickerSpecDeadline.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerSpecDeadline.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerSpecDeadline.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerSpecDeadline.Name = "PersianDatePickerSpecDeadline"
        Me.PersianDatePickerSpecDeadline.ReadOnly = False
        Me.PersianDatePickerSpecDeadline.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerSpecDeadline.Serial = "0"
        Me.PersianDatePickerSpecDeadline.Size = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerSpecDeadline.TabIndex = 100
        '
        'cmbAutoPayCondition
        '
        Me.cmbAutoPayCondition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAutoPayCondition.EditValue = "به‌صورت کامل در صورت داشتن اعتبار کافی"
        Me.cmbAutoPayCondition.Location = New System.Drawing.Point(12, 428)
        Me.cmbAutoPayCondition.Name = "cmbAutoPayCondition"
        Me.cmbAutoPayCondition.Properties.Appearance.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.cmbAutoPayCondition.Properties.AppearanceDropDown.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.AppearanceDropDown.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.cmbAutoPayCondition.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.cmbAutoPayCondition.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.cmbAutoPayCondition.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAutoPayCondition.Properties.Items.AddRange(New Object() {"به‌صورت کامل در صورت داشتن اعتبار کافی", "تا در حد امکان از اعتبار"})
        Me.cmbAutoPayCondition.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAutoPayCondition.Size = New System.Drawing.Size(259, 20)
        Me.cmbAutoPayCondition.StyleController = Me.LayoutControl1
        Me.cmbAutoPayCondition.TabIndex = 92
        '
        'chkAutoPay
        '
        Me.chkAutoPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAutoPay.AutoSizeInLayoutControl = True
        Me.chkAutoPay.Location = New System.Drawing.Point(275, 428)
        Me.chkAutoPay.Name = "chkAutoPay"
        Me.chkAutoPay.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.chkAutoPay.Properties.Appearance.Options.UseFont = True
        Me.chkAutoPay.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAutoPay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAutoPay.Properties.Caption = "پرداخت خودکار وجوه با اعتبار:"
        Me.chkAutoPay.Size = New System.Drawing.Size(202, 25)
        Me.chkAutoPay.StyleController = Me.LayoutControl1
        Me.chkAutoPay.TabIndex = 70
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Hint = "نمایش ست کردن ردیف جدید "
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو تغییرات اعمال شده"
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Hint = "تغییر ردیف انتخابی (F2)"
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Hint = "اعمال تغییرات ثبت شده ( Ctrl + Enter )"
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Hint = "برو به اولین ردیف"
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Hint = "برو به آخرین ردیف"
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Hint = "ردیف بعدی"
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Hint = "یک صفحه به پایین"
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Hint = "ردیف قبلی"
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Hint = "یک صفحه به بالا"
        Me.GridControl1.EmbeddedNavigator.Buttons.Remove.Hint = "حذف ردیف انتخاب شده"
        Me.GridControl1.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControl1.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.GridControl1.Location = New System.Drawing.Point(12, 54)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemSearchLookUpEditInc, Me.RepositoryItemImageComboBoxPersonUnits, Me.RepositoryItemTextEdit1, Me.RepositoryItemSearchLookUpEditPersons, Me.RepositoryItemCalcEdit1})
        Me.GridControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GridControl1.Size = New System.Drawing.Size(832, 370)
        Me.GridControl1.TabIndex = 69
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coID, Me.colDuesKindID, Me.colAmount, Me.colPayerID, Me.colPersonUnitID, Me.colAdditionalTitle, Me.colComments})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = "--- جستجو ---"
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
        Me.colDuesKindID.Caption = "نوع وجه"
        Me.colDuesKindID.ColumnEdit = Me.RepositoryItemSearchLookUpEditInc
        Me.colDuesKindID.FieldName = "DuesKindId"
        Me.colDuesKindID.Name = "colDuesKindID"
        Me.colDuesKindID.OptionsColumn.AllowEdit = False
        Me.colDuesKindID.OptionsColumn.AllowFocus = False
        Me.colDuesKindID.OptionsColumn.ReadOnly = True
        Me.colDuesKindID.Visible = True
        Me.colDuesKindID.VisibleIndex = 0
        '
        'RepositoryItemSearchLookUpEditInc
        '
        Me.RepositoryItemSearchLookUpEditInc.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditInc.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditInc.DisplayMember = "Name"
        Me.RepositoryItemSearchLookUpEditInc.Name = "RepositoryItemSearchLookUpEditInc"
        Me.RepositoryItemSearchLookUpEditInc.NullText = "یک مورد را انتخاب کنید"
        Me.RepositoryItemSearchLookUpEditInc.ValueMember = "ID"
        Me.RepositoryItemSearchLookUpEditInc.View = Me.RepositoryItemSearchLookUpEdit1View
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
        Me.colDuesTypeIDView.Caption = "نوع"
        Me.colDuesTypeIDView.FieldName = "DuesType"
        Me.colDuesTypeIDView.Name = "colDuesTypeIDView"
        Me.colDuesTypeIDView.Visible = True
        Me.colDuesTypeIDView.VisibleIndex = 0
        '
        'colTopGroupView
        '
        Me.colTopGroupView.AppearanceCell.Options.UseTextOptions = True
        Me.colTopGroupView.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colTopGroupView.AppearanceHeader.Options.UseTextOptions = True
        Me.colTopGroupView.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTopGroupView.Caption = "نوع وجه اصلی"
        Me.colTopGroupView.FieldName = "OwnerDuesKindTitle"
        Me.colTopGroupView.Name = "colTopGroupView"
        Me.colTopGroupView.Visible = True
        Me.colTopGroupView.VisibleIndex = 1
        '
        'colGroupView
        '
        Me.colGroupView.AppearanceCell.Options.UseTextOptions = True
        Me.colGroupView.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colGroupView.AppearanceHeader.Options.UseTextOptions = True
        Me.colGroupView.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGroupView.Caption = "گروه"
        Me.colGroupView.FieldName = "groups"
        Me.colGroupView.Name = "colGroupView"
        Me.colGroupView.Visible = True
        Me.colGroupView.VisibleIndex = 2
        '
        'colTitleView
        '
        Me.colTitleView.AppearanceCell.Options.UseTextOptions = True
        Me.colTitleView.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colTitleView.AppearanceHeader.Options.UseTextOptions = True
        Me.colTitleView.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTitleView.Caption = "عنوان"
        Me.colTitleView.FieldName = "Name"
        Me.colTitleView.Name = "colTitleView"
        Me.colTitleView.Visible = True
        Me.colTitleView.VisibleIndex = 3
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "مبلغ"
        Me.colAmount.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colAmount.DisplayFormat.FormatString = "###,###,### ریال"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowFocus = False
        Me.colAmount.OptionsColumn.ReadOnly = True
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
        Me.colPayerID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colPayerID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPayerID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPayerID.Caption = "در اختیار"
        Me.colPayerID.ColumnEdit = Me.RepositoryItemSearchLookUpEditPersons
        Me.colPayerID.FieldName = "PersonId"
        Me.colPayerID.Name = "colPayerID"
        Me.colPayerID.OptionsColumn.AllowEdit = False
        Me.colPayerID.OptionsColumn.AllowFocus = False
        Me.colPayerID.OptionsColumn.ReadOnly = True
        Me.colPayerID.Visible = True
        Me.colPayerID.VisibleIndex = 2
        '
        'RepositoryItemSearchLookUpEditPersons
        '
        Me.RepositoryItemSearchLookUpEditPersons.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditPersons.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditPersons.DisplayMember = "FullName"
        Me.RepositoryItemSearchLookUpEditPersons.Name = "RepositoryItemSearchLookUpEditPersons"
        Me.RepositoryItemSearchLookUpEditPersons.NullText = "انتخاب----"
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
        Me.colName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colName.AppearanceHeader.Options.UseTextOptions = True
        Me.colName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colName.Caption = "نام"
        Me.colName.FieldName = "FullName"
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
        Me.colTenant.Caption = "مستاجر"
        Me.colTenant.FieldName = "Tenant"
        Me.colTenant.Name = "colTenant"
        Me.colTenant.Visible = True
        Me.colTenant.VisibleIndex = 2
        '
        'colPersonUnitID
        '
        Me.colPersonUnitID.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonUnitID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.[Near]
        Me.colPersonUnitID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonUnitID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonUnitID.Caption = "واحد"
        Me.colPersonUnitID.ColumnEdit = Me.RepositoryItemImageComboBoxPersonUnits
        Me.colPersonUnitID.FieldName = "PersonUnitId"
        Me.colPersonUnitID.Name = "colPersonUnitID"
        Me.colPersonUnitID.OptionsColumn.AllowEdit = False
        Me.colPersonUnitID.OptionsColumn.AllowFocus = False
        Me.colPersonUnitID.OptionsColumn.ReadOnly = True
        Me.colPersonUnitID.Visible = True
        Me.colPersonUnitID.VisibleIndex = 3
        '
        'RepositoryItemImageComboBoxPersonUnits
        '
        Me.RepositoryItemImageComboBoxPersonUnits.AutoHeight = False
        Me.RepositoryItemImageComboBoxPersonUnits.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxPersonUnits.Name = "RepositoryItemImageComboBoxPersonUnits"
        '
        'colAdditionalTitle
        '
        Me.colAdditionalTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.colAdditionalTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAdditionalTitle.Caption = "عنوان دیگر وجه"
        Me.colAdditionalTitle.FieldName = "AdditionalTitle"
        Me.colAdditionalTitle.Name = "colAdditionalTitle"
        Me.colAdditionalTitle.Visible = True
        Me.colAdditionalTitle.VisibleIndex = 1
        '
        'colComments
        '
        Me.colComments.AppearanceHeader.Options.UseTextOptions = True
        Me.colComments.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComments.Caption = "توضیحات"
        Me.colComments.FieldName = "Comments"
        Me.colComments.Name = "colComments"
        Me.colComments.Visible = True
        Me.colComments.VisibleIndex = 5
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "### ### ###"
        Me.RepositoryItemTextEdit1.Mask.IgnoreMaskBlank = False
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'PersianDatePickerInsertDate
        '
        Me.PersianDatePickerInsertDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersianDatePickerInsertDate.EnterMoveNextControl = False
        Me.PersianDatePickerInsertDate.LoadEmpty = False
        Me.PersianDatePickerInsertDate.Location = New System.Drawing.Point(608, 12)
        Me.PersianDatePickerInsertDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerInsertDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerInsertDate.MinimumSize = New System.Drawing.Size(120, 26)
        Me.PersianDatePickerInsertDate.Name = "PersianDatePickerInsertDate"
        Me.PersianDatePickerInsertDate.ReadOnly = False
        Me.PersianDatePickerInsertDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerInsertDate.Serial = "0"
        Me.PersianDatePickerInsertDate.Size = New System.Drawing.Size(120, 30)
        Me.PersianDatePickerInsertDate.TabIndex = 0
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.lciAutoPayCondition, Me.LayoutControlItem4, Me.lciSpecDeadlineDate, Me.LayoutControlItem6, Me.EmptySpaceItem1, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.LayoutControlItem1, Me.lblSMSWillBeSent, Me.LayoutControlItem5, Me.lciAddTitleText})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(856, 512)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PersianDatePickerInsertDate
        Me.LayoutControlItem2.Location = New System.Drawing.Point(596, 0)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(240, 34)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(240, 34)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(240, 42)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "تاریخ وجوه که تحت این قالب ایجاد میشوند :"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(331, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.GridControl1
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 42)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(836, 374)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'lciAutoPayCondition
        '
        Me.lciAutoPayCondition.Control = Me.cmbAutoPayCondition
        Me.lciAutoPayCondition.Enabled = False
        Me.lciAutoPayCondition.Location = New System.Drawing.Point(0, 416)
        Me.lciAutoPayCondition.MaxSize = New System.Drawing.Size(263, 24)
        Me.lciAutoPayCondition.MinSize = New System.Drawing.Size(263, 24)
        Me.lciAutoPayCondition.Name = "lciAutoPayCondition"
        Me.lciAutoPayCondition.Size = New System.Drawing.Size(263, 34)
        Me.lciAutoPayCondition.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciAutoPayCondition.TextSize = New System.Drawing.Size(0, 0)
        Me.lciAutoPayCondition.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.chkAutoPay
        Me.LayoutControlItem4.Location = New System.Drawing.Point(263, 416)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(206, 34)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'lciSpecDeadlineDate
        '
        Me.lciSpecDeadlineDate.Control = Me.PersianDatePickerSpecDeadline
        Me.lciSpecDeadlineDate.Enabled = False
        Me.lciSpecDeadlineDate.Location = New System.Drawing.Point(604, 416)
        Me.lciSpecDeadlineDate.MaxSize = New System.Drawing.Size(130, 34)
        Me.lciSpecDeadlineDate.MinSize = New System.Drawing.Size(130, 34)
        Me.lciSpecDeadlineDate.Name = "lciSpecDeadlineDate"
        Me.lciSpecDeadlineDate.Size = New System.Drawing.Size(130, 34)
        Me.lciSpecDeadlineDate.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciSpecDeadlineDate.TextSize = New System.Drawing.Size(0, 0)
        Me.lciSpecDeadlineDate.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.chkSpecDeadline
        Me.LayoutControlItem6.Location = New System.Drawing.Point(734, 416)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(102, 29)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(101, 450)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(298, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnClose
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 450)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(101, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnInsert
        Me.LayoutControlItem8.Location = New System.Drawing.Point(734, 445)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(55, 33)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(102, 47)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(469, 416)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(135, 34)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(44, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(82, 42)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnManage
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(44, 42)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(44, 42)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(44, 42)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'lblSMSWillBeSent
        '
        Me.lblSMSWillBeSent.AllowHotTrack = False
        Me.lblSMSWillBeSent.Location = New System.Drawing.Point(399, 450)
        Me.lblSMSWillBeSent.Name = "lblSMSWillBeSent"
        Me.lblSMSWillBeSent.Size = New System.Drawing.Size(335, 42)
        Me.lblSMSWillBeSent.Text = "توجه : به علت فعال بودن سامانه پیامکی، به قبض‌های مکرر که در این بخش درج میشوند..." &
    ""
        Me.lblSMSWillBeSent.TextSize = New System.Drawing.Size(331, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.chkUseThisText4AddTitle
        Me.LayoutControlItem5.Location = New System.Drawing.Point(341, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(255, 42)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'lciAddTitleText
        '
        Me.lciAddTitleText.Control = Me.txtAddTitle
        Me.lciAddTitleText.Enabled = False
        Me.lciAddTitleText.Location = New System.Drawing.Point(126, 0)
        Me.lciAddTitleText.MaxSize = New System.Drawing.Size(215, 24)
        Me.lciAddTitleText.MinSize = New System.Drawing.Size(215, 24)
        Me.lciAddTitleText.Name = "lciAddTitleText"
        Me.lciAddTitleText.Size = New System.Drawing.Size(215, 42)
        Me.lciAddTitleText.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciAddTitleText.TextSize = New System.Drawing.Size(0, 0)
        Me.lciAddTitleText.TextVisible = False
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.LeftToRight
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl", "DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(856, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 512)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("cbe651df-6582-4f84-8a21-bfbb65068cad")
        Me.DockPanel1.Image = CType(resources.GetObject("DockPanel1.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockAsTabbedDocument = False
        Me.DockPanel1.Options.AllowDockBottom = False
        Me.DockPanel1.Options.AllowDockFill = False
        Me.DockPanel1.Options.AllowDockLeft = False
        Me.DockPanel1.Options.AllowDockTop = False
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.FloatOnDblClick = False
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(313, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(313, 512)
        Me.DockPanel1.Text = "منو"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(304, 485)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.tsSendSMS)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(304, 485)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'tsSendSMS
        '
        Me.tsSendSMS.EditValue = True
        Me.tsSendSMS.Location = New System.Drawing.Point(4, 4)
        Me.tsSendSMS.Name = "tsSendSMS"
        Me.tsSendSMS.Properties.OffText = "خیر"
        Me.tsSendSMS.Properties.OnText = "بله"
        Me.tsSendSMS.Size = New System.Drawing.Size(129, 24)
        Me.tsSendSMS.StyleController = Me.LayoutControl2
        Me.tsSendSMS.TabIndex = 97
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciSendSMS, Me.EmptySpaceItem4})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(304, 485)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'lciSendSMS
        '
        Me.lciSendSMS.Control = Me.tsSendSMS
        Me.lciSendSMS.Location = New System.Drawing.Point(0, 0)
        Me.lciSendSMS.Name = "lciSendSMS"
        Me.lciSendSMS.Size = New System.Drawing.Size(300, 28)
        Me.lciSendSMS.Text = "ارسال پیام کوتاه اطلاع‌رسانی :"
        Me.lciSendSMS.TextSize = New System.Drawing.Size(164, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 28)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(300, 453)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'optRecurringDuesInsert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(894, 512)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(700, 400)
        Me.Name = "optRecurringDuesInsert"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تعریف وجوه مکرر توسط سیستم"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtAddTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseThisText4AddTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSpecDeadline.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAutoPayCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAutoPay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditInc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxPersonUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAutoPayCondition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSpecDeadlineDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSMSWillBeSent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAddTitleText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tsSendSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSendSMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInsert As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PersianDatePickerInsertDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesKindID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditInc As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIdView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesTypeIDView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTopGroupView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitleView As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents colPayerID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditPersons As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOwner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTenant As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxPersonUnits As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colAdditionalTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComments As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkAutoPay As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbAutoPayCondition As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkSpecDeadline As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PersianDatePickerSpecDeadline As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciAutoPayCondition As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciSpecDeadlineDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnManage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents tsSendSMS As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciSendSMS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents lblSMSWillBeSent As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents chkUseThisText4AddTitle As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtAddTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciAddTitleText As DevExpress.XtraLayout.LayoutControlItem
End Class
