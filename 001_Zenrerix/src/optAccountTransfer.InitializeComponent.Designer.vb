Partial Class optAccountTransfer
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optAccountTransfer))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.CalcEditKarmozd = New DevExpress.XtraEditors.CalcEdit()
        Me.MemoExEditTarget = New DevExpress.XtraEditors.MemoExEdit()
        Me.btnTransfer = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerTransferDate = New PersianDatePicker.PersianDatePicker()
        Me.cmbSrcAccount = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.txtTargetMojodi = New DevExpress.XtraEditors.TextEdit()
        Me.CalcEditMoney = New DevExpress.XtraEditors.CalcEdit()
        Me.txtRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtSrcMojodi = New DevExpress.XtraEditors.TextEdit()
        Me.cmbTargetAccount = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.SearchLookUpEditCheques = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rdrgrpPayKind = New DevExpress.XtraEditors.RadioGroup()
        Me.MemoExEditSrc = New DevExpress.XtraEditors.MemoExEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcgSrcAccount = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciSrcAccount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRefNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCheques = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSrcComment = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTransfer = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgTargetAccount = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciTargetAccount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTargetMojodi = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTargetComment = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTransferDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciKarmozd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.grdAccountTransfers = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAccountTransfers = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIncID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSourceAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxAccounts = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colExpID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTargetAcc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUsedInExp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayKind = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChequeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdPayableAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colExpenseID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTopGroup1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpesneGroup1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAssociatedExpenses = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPrintResid = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciClose = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DataSet = New System.Data.DataSet()
        Me.DataTable2 = New System.Data.DataTable()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPage1.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.CalcEditKarmozd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditTarget.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSrcAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTargetMojodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditMoney.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSrcMojodi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTargetAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEditCheques.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditSrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgSrcAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSrcAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSrcComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTransfer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgTargetAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTargetAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTargetMojodi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTargetComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTransferDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKarmozd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage2.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.grdAccountTransfers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAccountTransfers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.TabPane1)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(972, 430, 250, 350)
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1109, 661)
        Me.LayoutControl1.TabIndex = 2
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'TabPane1
        '
        Me.TabPane1.Controls.Add(Me.TabNavigationPage1)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage2)
        Me.TabPane1.Location = New System.Drawing.Point(4, 4)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage1, Me.TabNavigationPage2})
        Me.TabPane1.RegularSize = New System.Drawing.Size(1101, 611)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage2
        Me.TabPane1.Size = New System.Drawing.Size(1101, 611)
        Me.TabPane1.TabIndex = 97
        Me.TabPane1.Text = "TabPane1"
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.Caption = "ثبت انتقال"
        Me.TabNavigationPage1.Controls.Add(Me.LayoutControl3)
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(1083, 566)
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.CalcEditKarmozd)
        Me.LayoutControl3.Controls.Add(Me.MemoExEditTarget)
        Me.LayoutControl3.Controls.Add(Me.btnTransfer)
        Me.LayoutControl3.Controls.Add(Me.PersianDatePickerTransferDate)
        Me.LayoutControl3.Controls.Add(Me.cmbSrcAccount)
        Me.LayoutControl3.Controls.Add(Me.txtTargetMojodi)
        Me.LayoutControl3.Controls.Add(Me.CalcEditMoney)
        Me.LayoutControl3.Controls.Add(Me.txtRefNo)
        Me.LayoutControl3.Controls.Add(Me.txtSrcMojodi)
        Me.LayoutControl3.Controls.Add(Me.cmbTargetAccount)
        Me.LayoutControl3.Controls.Add(Me.SearchLookUpEditCheques)
        Me.LayoutControl3.Controls.Add(Me.rdrgrpPayKind)
        Me.LayoutControl3.Controls.Add(Me.MemoExEditSrc)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControl3.Size = New System.Drawing.Size(1083, 566)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'CalcEditKarmozd
        '
        Me.CalcEditKarmozd.Location = New System.Drawing.Point(361, 488)
        Me.CalcEditKarmozd.Name = "CalcEditKarmozd"
        Me.CalcEditKarmozd.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditKarmozd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditKarmozd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CalcEditKarmozd.Properties.Mask.EditMask = "n0"
        Me.CalcEditKarmozd.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditKarmozd.Properties.MaxLength = 10
        Me.CalcEditKarmozd.Size = New System.Drawing.Size(293, 20)
        Me.CalcEditKarmozd.StyleController = Me.LayoutControl3
        Me.CalcEditKarmozd.TabIndex = 99
        '
        'MemoExEditTarget
        '
        Me.MemoExEditTarget.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditTarget.Location = New System.Drawing.Point(361, 332)
        Me.MemoExEditTarget.Name = "MemoExEditTarget"
        Me.MemoExEditTarget.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.MemoExEditTarget.Properties.ShowIcon = False
        Me.MemoExEditTarget.Size = New System.Drawing.Size(293, 20)
        Me.MemoExEditTarget.StyleController = Me.LayoutControl3
        Me.MemoExEditTarget.TabIndex = 64
        '
        'btnTransfer
        '
        Me.btnTransfer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTransfer.Image = CType(resources.GetObject("btnTransfer.Image"), System.Drawing.Image)
        Me.btnTransfer.Location = New System.Drawing.Point(349, 524)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(385, 38)
        Me.btnTransfer.StyleController = Me.LayoutControl3
        Me.btnTransfer.TabIndex = 10
        Me.btnTransfer.Text = "انتقال"
        Me.btnTransfer.ToolTip = "انتقال"
        '
        'PersianDatePickerTransferDate
        '
        Me.PersianDatePickerTransferDate.EnterMoveNextControl = False
        Me.PersianDatePickerTransferDate.LoadEmpty = False
        Me.PersianDatePickerTransferDate.Location = New System.Drawing.Point(361, 412)
        Me.PersianDatePickerTransferDate.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePickerTransferDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerTransferDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerTransferDate.Name = "PersianDatePickerTransferDate"
        Me.PersianDatePickerTransferDate.ReadOnly = False
        Me.PersianDatePickerTransferDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerTransferDate.Serial = Nothing
        Me.PersianDatePickerTransferDate.Size = New System.Drawing.Size(293, 30)
        Me.PersianDatePickerTransferDate.TabIndex = 57
        '
        'cmbSrcAccount
        '
        Me.cmbSrcAccount.Location = New System.Drawing.Point(361, 34)
        Me.cmbSrcAccount.Name = "cmbSrcAccount"
        Me.cmbSrcAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.cmbSrcAccount.Properties.Sorted = True
        Me.cmbSrcAccount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbSrcAccount.Size = New System.Drawing.Size(293, 20)
        Me.cmbSrcAccount.StyleController = Me.LayoutControl3
        Me.cmbSrcAccount.TabIndex = 2
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "این مقدار نمی تواند خالی باشد."
        Me.DxValidationProvider1.SetValidationRule(Me.cmbSrcAccount, ConditionValidationRule1)
        '
        'txtTargetMojodi
        '
        Me.txtTargetMojodi.Location = New System.Drawing.Point(361, 308)
        Me.txtTargetMojodi.Name = "txtTargetMojodi"
        Me.txtTargetMojodi.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtTargetMojodi.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTargetMojodi.Properties.ReadOnly = True
        Me.txtTargetMojodi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTargetMojodi.Size = New System.Drawing.Size(293, 20)
        Me.txtTargetMojodi.StyleController = Me.LayoutControl3
        Me.txtTargetMojodi.TabIndex = 69
        '
        'CalcEditMoney
        '
        Me.CalcEditMoney.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditMoney.Location = New System.Drawing.Point(361, 380)
        Me.CalcEditMoney.Name = "CalcEditMoney"
        Me.CalcEditMoney.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.CalcEditMoney.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcEditMoney.Properties.Appearance.Options.UseFont = True
        Me.CalcEditMoney.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditMoney.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditMoney.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.CalcEditMoney.Properties.Mask.EditMask = "n0"
        Me.CalcEditMoney.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditMoney.Size = New System.Drawing.Size(293, 28)
        Me.CalcEditMoney.StyleController = Me.LayoutControl3
        Me.CalcEditMoney.TabIndex = 4
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "این مقدار نمی تواند خالی باشد."
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditMoney, ConditionValidationRule2)
        '
        'txtRefNo
        '
        Me.txtRefNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRefNo.EditValue = ""
        Me.txtRefNo.Location = New System.Drawing.Point(361, 194)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Size = New System.Drawing.Size(293, 20)
        Me.txtRefNo.StyleController = Me.LayoutControl3
        Me.txtRefNo.TabIndex = 59
        Me.txtRefNo.Visible = False
        '
        'txtSrcMojodi
        '
        Me.txtSrcMojodi.Location = New System.Drawing.Point(361, 58)
        Me.txtSrcMojodi.Name = "txtSrcMojodi"
        Me.txtSrcMojodi.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtSrcMojodi.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtSrcMojodi.Properties.ReadOnly = True
        Me.txtSrcMojodi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSrcMojodi.Size = New System.Drawing.Size(293, 20)
        Me.txtSrcMojodi.StyleController = Me.LayoutControl3
        Me.txtSrcMojodi.TabIndex = 68
        '
        'cmbTargetAccount
        '
        Me.cmbTargetAccount.Location = New System.Drawing.Point(361, 284)
        Me.cmbTargetAccount.Name = "cmbTargetAccount"
        Me.cmbTargetAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.cmbTargetAccount.Properties.Sorted = True
        Me.cmbTargetAccount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbTargetAccount.Size = New System.Drawing.Size(293, 20)
        Me.cmbTargetAccount.StyleController = Me.LayoutControl3
        Me.cmbTargetAccount.TabIndex = 5
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "این مقدار نمی تواند خالی باشد."
        Me.DxValidationProvider1.SetValidationRule(Me.cmbTargetAccount, ConditionValidationRule3)
        '
        'SearchLookUpEditCheques
        '
        Me.SearchLookUpEditCheques.Location = New System.Drawing.Point(361, 170)
        Me.SearchLookUpEditCheques.Name = "SearchLookUpEditCheques"
        Me.SearchLookUpEditCheques.Properties.ActionButtonIndex = 0
        Me.SearchLookUpEditCheques.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.SearchLookUpEditCheques.Properties.DisplayMember = "ChequeID"
        Me.SearchLookUpEditCheques.Properties.NullText = ""
        Me.SearchLookUpEditCheques.Properties.ValueMember = "ID"
        Me.SearchLookUpEditCheques.Properties.View = Me.GridView4
        Me.SearchLookUpEditCheques.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SearchLookUpEditCheques.Size = New System.Drawing.Size(293, 20)
        Me.SearchLookUpEditCheques.StyleController = Me.LayoutControl3
        Me.SearchLookUpEditCheques.TabIndex = 84
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.OptionsView.ShowIndicator = False
        Me.GridView4.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn7, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn5
        '
        Me.GridColumn5.FieldName = "ID"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "شماره چک"
        Me.GridColumn6.FieldName = "ChequeID"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "تاریخ ثبت"
        Me.GridColumn7.FieldName = "AddTime"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 1
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "مبلغ"
        Me.GridColumn8.DisplayFormat.FormatString = "n0"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn8.FieldName = "Amount"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 2
        '
        'rdrgrpPayKind
        '
        Me.rdrgrpPayKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdrgrpPayKind.EditValue = CType(1, Byte)
        Me.rdrgrpPayKind.Location = New System.Drawing.Point(361, 82)
        Me.rdrgrpPayKind.Name = "rdrgrpPayKind"
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpPayKind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpPayKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "نقدا"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "کارت خوان"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "کارت به کارت"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "چک")})
        Me.rdrgrpPayKind.Size = New System.Drawing.Size(293, 84)
        Me.rdrgrpPayKind.StyleController = Me.LayoutControl3
        Me.rdrgrpPayKind.TabIndex = 70
        '
        'MemoExEditSrc
        '
        Me.MemoExEditSrc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditSrc.Location = New System.Drawing.Point(361, 218)
        Me.MemoExEditSrc.Name = "MemoExEditSrc"
        Me.MemoExEditSrc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.MemoExEditSrc.Properties.ShowIcon = False
        Me.MemoExEditSrc.Size = New System.Drawing.Size(293, 20)
        Me.MemoExEditSrc.StyleController = Me.LayoutControl3
        Me.MemoExEditSrc.TabIndex = 9
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcgSrcAccount, Me.lciTransfer, Me.lcgTargetAccount, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.LayoutControlGroup4, Me.LayoutControlGroup5})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1083, 566)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'lcgSrcAccount
        '
        Me.lcgSrcAccount.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciSrcAccount, Me.LayoutControlItem12, Me.LayoutControlItem3, Me.lciRefNo, Me.lciCheques, Me.lciSrcComment})
        Me.lcgSrcAccount.Location = New System.Drawing.Point(345, 0)
        Me.lcgSrcAccount.Name = "lcgSrcAccount"
        Me.lcgSrcAccount.Size = New System.Drawing.Size(389, 250)
        Me.lcgSrcAccount.Text = "حساب مبدا"
        '
        'lciSrcAccount
        '
        Me.lciSrcAccount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciSrcAccount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciSrcAccount.Control = Me.cmbSrcAccount
        Me.lciSrcAccount.Location = New System.Drawing.Point(0, 0)
        Me.lciSrcAccount.Name = "lciSrcAccount"
        Me.lciSrcAccount.Size = New System.Drawing.Size(365, 24)
        Me.lciSrcAccount.Text = "حساب : "
        Me.lciSrcAccount.TextSize = New System.Drawing.Size(65, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem12.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem12.Control = Me.txtSrcMojodi
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(365, 24)
        Me.LayoutControlItem12.Text = "موجودی :"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(65, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.rdrgrpPayKind
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(365, 88)
        Me.LayoutControlItem3.Text = "نوع پرداخت"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(65, 13)
        '
        'lciRefNo
        '
        Me.lciRefNo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRefNo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRefNo.Control = Me.txtRefNo
        Me.lciRefNo.Location = New System.Drawing.Point(0, 160)
        Me.lciRefNo.Name = "lciRefNo"
        Me.lciRefNo.Size = New System.Drawing.Size(365, 24)
        Me.lciRefNo.Text = "کدرهگیری : "
        Me.lciRefNo.TextSize = New System.Drawing.Size(65, 13)
        '
        'lciCheques
        '
        Me.lciCheques.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCheques.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCheques.Control = Me.SearchLookUpEditCheques
        Me.lciCheques.Location = New System.Drawing.Point(0, 136)
        Me.lciCheques.Name = "lciCheques"
        Me.lciCheques.Size = New System.Drawing.Size(365, 24)
        Me.lciCheques.Text = "چک ها :"
        Me.lciCheques.TextSize = New System.Drawing.Size(65, 13)
        '
        'lciSrcComment
        '
        Me.lciSrcComment.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciSrcComment.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciSrcComment.Control = Me.MemoExEditSrc
        Me.lciSrcComment.Location = New System.Drawing.Point(0, 184)
        Me.lciSrcComment.Name = "lciSrcComment"
        Me.lciSrcComment.Size = New System.Drawing.Size(365, 24)
        Me.lciSrcComment.Text = "شرح مبدا"
        Me.lciSrcComment.TextSize = New System.Drawing.Size(65, 13)
        '
        'lciTransfer
        '
        Me.lciTransfer.Control = Me.btnTransfer
        Me.lciTransfer.Location = New System.Drawing.Point(345, 520)
        Me.lciTransfer.Name = "lciTransfer"
        Me.lciTransfer.Size = New System.Drawing.Size(389, 42)
        Me.lciTransfer.TextSize = New System.Drawing.Size(0, 0)
        Me.lciTransfer.TextVisible = False
        '
        'lcgTargetAccount
        '
        Me.lcgTargetAccount.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciTargetAccount, Me.lciTargetMojodi, Me.lciTargetComment})
        Me.lcgTargetAccount.Location = New System.Drawing.Point(345, 250)
        Me.lcgTargetAccount.Name = "lcgTargetAccount"
        Me.lcgTargetAccount.Size = New System.Drawing.Size(389, 114)
        Me.lcgTargetAccount.Text = "حساب مقصد"
        '
        'lciTargetAccount
        '
        Me.lciTargetAccount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciTargetAccount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciTargetAccount.Control = Me.cmbTargetAccount
        Me.lciTargetAccount.Location = New System.Drawing.Point(0, 0)
        Me.lciTargetAccount.Name = "lciTargetAccount"
        Me.lciTargetAccount.Size = New System.Drawing.Size(365, 24)
        Me.lciTargetAccount.Text = "حساب : "
        Me.lciTargetAccount.TextSize = New System.Drawing.Size(65, 13)
        '
        'lciTargetMojodi
        '
        Me.lciTargetMojodi.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciTargetMojodi.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciTargetMojodi.Control = Me.txtTargetMojodi
        Me.lciTargetMojodi.Location = New System.Drawing.Point(0, 24)
        Me.lciTargetMojodi.Name = "lciTargetMojodi"
        Me.lciTargetMojodi.Size = New System.Drawing.Size(365, 24)
        Me.lciTargetMojodi.Text = "موجودی :"
        Me.lciTargetMojodi.TextSize = New System.Drawing.Size(65, 13)
        '
        'lciTargetComment
        '
        Me.lciTargetComment.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciTargetComment.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciTargetComment.Control = Me.MemoExEditTarget
        Me.lciTargetComment.Location = New System.Drawing.Point(0, 48)
        Me.lciTargetComment.Name = "lciTargetComment"
        Me.lciTargetComment.Size = New System.Drawing.Size(365, 24)
        Me.lciTargetComment.Text = "شرح مقصد :"
        Me.lciTargetComment.TextSize = New System.Drawing.Size(65, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(734, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(345, 562)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(345, 562)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.lciTransferDate})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(345, 364)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(389, 90)
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.CalcEditMoney
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(365, 32)
        Me.LayoutControlItem4.Text = "مبلغ :"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(65, 13)
        '
        'lciTransferDate
        '
        Me.lciTransferDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciTransferDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciTransferDate.Control = Me.PersianDatePickerTransferDate
        Me.lciTransferDate.Location = New System.Drawing.Point(0, 32)
        Me.lciTransferDate.Name = "lciTransferDate"
        Me.lciTransferDate.Size = New System.Drawing.Size(365, 34)
        Me.lciTransferDate.Text = "تاریخ انتقال"
        Me.lciTransferDate.TextSize = New System.Drawing.Size(65, 13)
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciKarmozd})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(345, 454)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(389, 66)
        Me.LayoutControlGroup5.Text = "کارمزد"
        '
        'lciKarmozd
        '
        Me.lciKarmozd.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciKarmozd.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciKarmozd.Control = Me.CalcEditKarmozd
        Me.lciKarmozd.Location = New System.Drawing.Point(0, 0)
        Me.lciKarmozd.Name = "lciKarmozd"
        Me.lciKarmozd.Size = New System.Drawing.Size(365, 24)
        Me.lciKarmozd.Text = "مبلغ :"
        Me.lciKarmozd.TextSize = New System.Drawing.Size(65, 13)
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "گزارش انتقال وجه"
        Me.TabNavigationPage2.Controls.Add(Me.LayoutControl2)
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(1083, 566)
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.grdAccountTransfers)
        Me.LayoutControl2.Controls.Add(Me.btnEdit)
        Me.LayoutControl2.Controls.Add(Me.btnAssociatedExpenses)
        Me.LayoutControl2.Controls.Add(Me.btnDelete)
        Me.LayoutControl2.Controls.Add(Me.BtnPrintResid)
        Me.LayoutControl2.Controls.Add(Me.btnPrint)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(1083, 566)
        Me.LayoutControl2.TabIndex = 4
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'grdAccountTransfers
        '
        Me.grdAccountTransfers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAccountTransfers.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdAccountTransfers.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdAccountTransfers.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdAccountTransfers.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdAccountTransfers.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdAccountTransfers.EmbeddedNavigator.TextStringFormat = "{0} از {1}"
        Me.grdAccountTransfers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdAccountTransfers.Location = New System.Drawing.Point(12, 12)
        Me.grdAccountTransfers.MainView = Me.GridViewAccountTransfers
        Me.grdAccountTransfers.Name = "grdAccountTransfers"
        Me.grdAccountTransfers.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemImageComboBoxAccounts, Me.RepositoryItemSearchLookUpEdit1, Me.RepositoryItemSearchLookUpEdit2})
        Me.grdAccountTransfers.Size = New System.Drawing.Size(1059, 512)
        Me.grdAccountTransfers.TabIndex = 3
        Me.grdAccountTransfers.UseEmbeddedNavigator = True
        Me.grdAccountTransfers.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAccountTransfers})
        '
        'GridViewAccountTransfers
        '
        Me.GridViewAccountTransfers.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.GridViewAccountTransfers.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewAccountTransfers.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.GridViewAccountTransfers.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridViewAccountTransfers.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridViewAccountTransfers.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewAccountTransfers.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridViewAccountTransfers.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewAccountTransfers.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridViewAccountTransfers.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewAccountTransfers.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridViewAccountTransfers.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridViewAccountTransfers.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewAccountTransfers.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewAccountTransfers.AppearancePrint.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridViewAccountTransfers.AppearancePrint.Row.Options.UseFont = True
        Me.GridViewAccountTransfers.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colIncID, Me.colSourceAccount, Me.colExpID, Me.colAmount, Me.colDate, Me.colTime, Me.colTargetAcc, Me.colUsedInExp, Me.colPayKind, Me.colChequeId, Me.grdPayableAmount})
        Me.GridViewAccountTransfers.GridControl = Me.grdAccountTransfers
        Me.GridViewAccountTransfers.GroupPanelText = "گروه بندي را بر اساس حساب کاربري انتخاب نماييد"
        Me.GridViewAccountTransfers.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", Me.colAmount, "")})
        Me.GridViewAccountTransfers.Name = "GridViewAccountTransfers"
        Me.GridViewAccountTransfers.OptionsFind.FindNullPrompt = "عبارت مورد نظر را وارد کنيد ..."
        Me.GridViewAccountTransfers.OptionsFind.ShowCloseButton = False
        Me.GridViewAccountTransfers.OptionsPrint.PrintFilterInfo = True
        Me.GridViewAccountTransfers.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewAccountTransfers.OptionsView.ColumnAutoWidth = False
        Me.GridViewAccountTransfers.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewAccountTransfers.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewAccountTransfers.OptionsView.RowAutoHeight = True
        Me.GridViewAccountTransfers.OptionsView.ShowFooter = True
        Me.GridViewAccountTransfers.OptionsView.ShowGroupPanel = False
        Me.GridViewAccountTransfers.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTime, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colId
        '
        Me.colId.AppearanceCell.Options.UseTextOptions = True
        Me.colId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colId.Caption = "کد"
        Me.colId.FieldName = "ID"
        Me.colId.MaxWidth = 60
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.AllowEdit = False
        Me.colId.OptionsColumn.AllowFocus = False
        Me.colId.OptionsColumn.ReadOnly = True
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        Me.colId.Width = 50
        '
        'colIncID
        '
        Me.colIncID.AppearanceCell.Options.UseTextOptions = True
        Me.colIncID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colIncID.AppearanceHeader.Options.UseTextOptions = True
        Me.colIncID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIncID.Caption = "درآمد مرتبط"
        Me.colIncID.FieldName = "TransferIncID"
        Me.colIncID.MinWidth = 70
        Me.colIncID.Name = "colIncID"
        Me.colIncID.OptionsColumn.AllowEdit = False
        Me.colIncID.OptionsColumn.AllowFocus = False
        Me.colIncID.OptionsColumn.ReadOnly = True
        Me.colIncID.Visible = True
        Me.colIncID.VisibleIndex = 5
        Me.colIncID.Width = 70
        '
        'colSourceAccount
        '
        Me.colSourceAccount.AppearanceHeader.Options.UseTextOptions = True
        Me.colSourceAccount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSourceAccount.Caption = "حساب مبدا"
        Me.colSourceAccount.ColumnEdit = Me.RepositoryItemImageComboBoxAccounts
        Me.colSourceAccount.FieldName = "SrcAccountID"
        Me.colSourceAccount.MinWidth = 50
        Me.colSourceAccount.Name = "colSourceAccount"
        Me.colSourceAccount.OptionsColumn.AllowEdit = False
        Me.colSourceAccount.OptionsColumn.AllowFocus = False
        Me.colSourceAccount.OptionsColumn.ReadOnly = True
        Me.colSourceAccount.Visible = True
        Me.colSourceAccount.VisibleIndex = 3
        Me.colSourceAccount.Width = 134
        '
        'RepositoryItemImageComboBoxAccounts
        '
        Me.RepositoryItemImageComboBoxAccounts.AutoHeight = False
        Me.RepositoryItemImageComboBoxAccounts.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.RepositoryItemImageComboBoxAccounts.Name = "RepositoryItemImageComboBoxAccounts"
        '
        'colExpID
        '
        Me.colExpID.AppearanceCell.Options.UseTextOptions = True
        Me.colExpID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpID.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpID.Caption = "هزينه مرتبط"
        Me.colExpID.FieldName = "ExpenseID"
        Me.colExpID.MinWidth = 70
        Me.colExpID.Name = "colExpID"
        Me.colExpID.OptionsColumn.AllowEdit = False
        Me.colExpID.OptionsColumn.AllowFocus = False
        Me.colExpID.OptionsColumn.ReadOnly = True
        Me.colExpID.Visible = True
        Me.colExpID.VisibleIndex = 4
        Me.colExpID.Width = 70
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "مبلغ :"
        Me.colAmount.DisplayFormat.FormatString = "n0"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.MinWidth = 70
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowFocus = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0:formatS}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 2
        Me.colAmount.Width = 79
        '
        'colDate
        '
        Me.colDate.AppearanceCell.Options.UseTextOptions = True
        Me.colDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.Caption = "تاریخ انتقال"
        Me.colDate.FieldName = "TransferDate"
        Me.colDate.MaxWidth = 90
        Me.colDate.MinWidth = 78
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        Me.colDate.OptionsColumn.AllowFocus = False
        Me.colDate.OptionsColumn.ReadOnly = True
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 1
        Me.colDate.Width = 78
        '
        'colTime
        '
        Me.colTime.AppearanceCell.Options.UseTextOptions = True
        Me.colTime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTime.AppearanceHeader.Options.UseTextOptions = True
        Me.colTime.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTime.Caption = "زمان ثبت"
        Me.colTime.FieldName = "AddTime"
        Me.colTime.MaxWidth = 84
        Me.colTime.MinWidth = 76
        Me.colTime.Name = "colTime"
        Me.colTime.OptionsColumn.AllowEdit = False
        Me.colTime.OptionsColumn.AllowFocus = False
        Me.colTime.OptionsColumn.ReadOnly = True
        Me.colTime.Width = 76
        '
        'colTargetAcc
        '
        Me.colTargetAcc.AppearanceHeader.Options.UseTextOptions = True
        Me.colTargetAcc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTargetAcc.Caption = "حساب مقصد"
        Me.colTargetAcc.ColumnEdit = Me.RepositoryItemImageComboBoxAccounts
        Me.colTargetAcc.FieldName = "TargetAccountID"
        Me.colTargetAcc.MinWidth = 50
        Me.colTargetAcc.Name = "colTargetAcc"
        Me.colTargetAcc.OptionsColumn.AllowEdit = False
        Me.colTargetAcc.OptionsColumn.AllowFocus = False
        Me.colTargetAcc.OptionsColumn.ReadOnly = True
        Me.colTargetAcc.Visible = True
        Me.colTargetAcc.VisibleIndex = 6
        Me.colTargetAcc.Width = 218
        '
        'colUsedInExp
        '
        Me.colUsedInExp.AppearanceHeader.Options.UseTextOptions = True
        Me.colUsedInExp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUsedInExp.Caption = "ميزان هزينه هاي اداي شده"
        Me.colUsedInExp.FieldName = "UsedInExpenses"
        Me.colUsedInExp.Name = "colUsedInExp"
        Me.colUsedInExp.OptionsColumn.AllowEdit = False
        Me.colUsedInExp.OptionsColumn.AllowFocus = False
        Me.colUsedInExp.OptionsColumn.ReadOnly = True
        Me.colUsedInExp.Visible = True
        Me.colUsedInExp.VisibleIndex = 9
        '
        'colPayKind
        '
        Me.colPayKind.AppearanceHeader.Options.UseTextOptions = True
        Me.colPayKind.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPayKind.Caption = "نوع پرداخت"
        Me.colPayKind.FieldName = "PayKind"
        Me.colPayKind.Name = "colPayKind"
        Me.colPayKind.OptionsColumn.AllowEdit = False
        Me.colPayKind.OptionsColumn.AllowFocus = False
        Me.colPayKind.OptionsColumn.ReadOnly = True
        Me.colPayKind.Visible = True
        Me.colPayKind.VisibleIndex = 7
        '
        'colChequeId
        '
        Me.colChequeId.AppearanceHeader.Options.UseTextOptions = True
        Me.colChequeId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colChequeId.Caption = "شماره چک"
        Me.colChequeId.FieldName = "ChequeID"
        Me.colChequeId.Name = "colChequeId"
        Me.colChequeId.OptionsColumn.AllowEdit = False
        Me.colChequeId.OptionsColumn.AllowFocus = False
        Me.colChequeId.OptionsColumn.ReadOnly = True
        Me.colChequeId.Visible = True
        Me.colChequeId.VisibleIndex = 8
        '
        'grdPayableAmount
        '
        Me.grdPayableAmount.AppearanceCell.Options.UseTextOptions = True
        Me.grdPayableAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdPayableAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.grdPayableAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdPayableAmount.Caption = "کارمزد"
        Me.grdPayableAmount.DisplayFormat.FormatString = "n0"
        Me.grdPayableAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.grdPayableAmount.FieldName = "PayableAmount"
        Me.grdPayableAmount.MinWidth = 70
        Me.grdPayableAmount.Name = "grdPayableAmount"
        Me.grdPayableAmount.OptionsColumn.AllowEdit = False
        Me.grdPayableAmount.OptionsColumn.AllowFocus = False
        Me.grdPayableAmount.OptionsColumn.ReadOnly = True
        Me.grdPayableAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PayableAmount", "{0:formatS}")})
        Me.grdPayableAmount.Visible = True
        Me.grdPayableAmount.VisibleIndex = 10
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.RepositoryItemSearchLookUpEdit1.DisplayMember = "ExpenseName"
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.ShowClearButton = False
        Me.RepositoryItemSearchLookUpEdit1.ValueMember = "ExpenseID"
        Me.RepositoryItemSearchLookUpEdit1.View = Me.GridView3
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colExpenseID1, Me.colExpenseName1, Me.colTopGroup1, Me.colExpesneGroup1})
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'colExpenseID1
        '
        Me.colExpenseID1.FieldName = "ExpenseID"
        Me.colExpenseID1.Name = "colExpenseID1"
        '
        'colExpenseName1
        '
        Me.colExpenseName1.AppearanceCell.Options.UseTextOptions = True
        Me.colExpenseName1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colExpenseName1.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpenseName1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpenseName1.Caption = "نام هزينه"
        Me.colExpenseName1.FieldName = "ExpenseName"
        Me.colExpenseName1.Name = "colExpenseName1"
        Me.colExpenseName1.Visible = True
        Me.colExpenseName1.VisibleIndex = 0
        '
        'colTopGroup1
        '
        Me.colTopGroup1.AppearanceCell.Options.UseTextOptions = True
        Me.colTopGroup1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colTopGroup1.AppearanceHeader.Options.UseTextOptions = True
        Me.colTopGroup1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTopGroup1.Caption = "گروه اصلي هزينه"
        Me.colTopGroup1.FieldName = "TopGroup"
        Me.colTopGroup1.Name = "colTopGroup1"
        Me.colTopGroup1.Visible = True
        Me.colTopGroup1.VisibleIndex = 2
        '
        'colExpesneGroup1
        '
        Me.colExpesneGroup1.AppearanceCell.Options.UseTextOptions = True
        Me.colExpesneGroup1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colExpesneGroup1.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpesneGroup1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpesneGroup1.Caption = "گروه هزينه"
        Me.colExpesneGroup1.FieldName = "ExpesneGroup"
        Me.colExpesneGroup1.Name = "colExpesneGroup1"
        Me.colExpesneGroup1.Visible = True
        Me.colExpesneGroup1.VisibleIndex = 1
        '
        'RepositoryItemSearchLookUpEdit2
        '
        Me.RepositoryItemSearchLookUpEdit2.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.RepositoryItemSearchLookUpEdit2.DisplayMember = "FullName"
        Me.RepositoryItemSearchLookUpEdit2.Name = "RepositoryItemSearchLookUpEdit2"
        Me.RepositoryItemSearchLookUpEdit2.ValueMember = "UserId"
        Me.RepositoryItemSearchLookUpEdit2.View = Me.RepositoryItemSearchLookUpEdit2View
        '
        'RepositoryItemSearchLookUpEdit2View
        '
        Me.RepositoryItemSearchLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit2View.Name = "RepositoryItemSearchLookUpEdit2View"
        Me.RepositoryItemSearchLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit2View.OptionsView.ShowGroupPanel = False
        '
        'btnEdit
        '
        Me.btnEdit.Appearance.Options.UseTextOptions = True
        Me.btnEdit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnEdit.Location = New System.Drawing.Point(912, 528)
        Me.btnEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEdit.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(159, 26)
        Me.btnEdit.StyleController = Me.LayoutControl2
        Me.btnEdit.TabIndex = 94
        Me.btnEdit.Text = "اصلاح"
        Me.btnEdit.ToolTip = "اصلاح اطلاعات يک شناسنامه قرض‌الحسنه"
        '
        'btnAssociatedExpenses
        '
        Me.btnAssociatedExpenses.Appearance.Options.UseTextOptions = True
        Me.btnAssociatedExpenses.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAssociatedExpenses.Image = CType(resources.GetObject("btnAssociatedExpenses.Image"), System.Drawing.Image)
        Me.btnAssociatedExpenses.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnAssociatedExpenses.Location = New System.Drawing.Point(462, 528)
        Me.btnAssociatedExpenses.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAssociatedExpenses.Name = "btnAssociatedExpenses"
        Me.btnAssociatedExpenses.Size = New System.Drawing.Size(149, 26)
        Me.btnAssociatedExpenses.StyleController = Me.LayoutControl2
        Me.btnAssociatedExpenses.TabIndex = 66
        Me.btnAssociatedExpenses.Text = "هزینه های مرتبط"
        Me.btnAssociatedExpenses.ToolTip = "اصلاح"
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Options.UseTextOptions = True
        Me.btnDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(764, 528)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDelete.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(144, 26)
        Me.btnDelete.StyleController = Me.LayoutControl2
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.ToolTip = "حذف"
        '
        'BtnPrintResid
        '
        Me.BtnPrintResid.Appearance.Options.UseTextOptions = True
        Me.BtnPrintResid.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BtnPrintResid.Image = CType(resources.GetObject("BtnPrintResid.Image"), System.Drawing.Image)
        Me.BtnPrintResid.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.BtnPrintResid.Location = New System.Drawing.Point(615, 528)
        Me.BtnPrintResid.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnPrintResid.Name = "BtnPrintResid"
        Me.BtnPrintResid.Size = New System.Drawing.Size(145, 26)
        Me.BtnPrintResid.StyleController = Me.LayoutControl2
        Me.BtnPrintResid.TabIndex = 67
        Me.BtnPrintResid.Text = "چاپ رسید"
        Me.BtnPrintResid.ToolTip = "اصلاح"
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(328, 528)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(130, 26)
        Me.btnPrint.StyleController = Me.LayoutControl2
        Me.btnPrint.TabIndex = 65
        Me.btnPrint.Text = "چاپ لیست"
        Me.btnPrint.ToolTip = "اصلاح"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem10, Me.LayoutControlItem5, Me.LayoutControlItem2, Me.LayoutControlItem6, Me.LayoutControlItem11, Me.EmptySpaceItem1})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1083, 566)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdAccountTransfers
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1063, 516)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnDelete
        Me.LayoutControlItem10.Location = New System.Drawing.Point(752, 516)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(148, 30)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnEdit
        Me.LayoutControlItem5.Location = New System.Drawing.Point(900, 516)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(163, 30)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.BtnPrintResid
        Me.LayoutControlItem2.Location = New System.Drawing.Point(603, 516)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(79, 26)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(149, 30)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnAssociatedExpenses
        Me.LayoutControlItem6.Location = New System.Drawing.Point(450, 516)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(108, 26)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(153, 30)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnPrint
        Me.LayoutControlItem11.Location = New System.Drawing.Point(316, 516)
        Me.LayoutControlItem11.MinSize = New System.Drawing.Size(83, 26)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(134, 30)
        Me.LayoutControlItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 516)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(316, 30)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(4, 619)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(140, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "خروج"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciClose, Me.EmptySpaceItem2, Me.LayoutControlItem9})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1109, 661)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lciClose
        '
        Me.lciClose.Control = Me.btnClose
        Me.lciClose.CustomizationFormText = "lciClose"
        Me.lciClose.Location = New System.Drawing.Point(0, 615)
        Me.lciClose.MaxSize = New System.Drawing.Size(144, 42)
        Me.lciClose.MinSize = New System.Drawing.Size(144, 42)
        Me.lciClose.Name = "lciClose"
        Me.lciClose.Size = New System.Drawing.Size(144, 42)
        Me.lciClose.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciClose.TextSize = New System.Drawing.Size(0, 0)
        Me.lciClose.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(144, 615)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(961, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.TabPane1
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(1105, 615)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "NewDataSet"
        Me.DataSet.Tables.AddRange(New System.Data.DataTable() {Me.DataTable2})
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn1, Me.DataColumn2})
        Me.DataTable2.TableName = "StakeHoldersTbl"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "StakeHolderID"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "StakeHolderName"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "Section"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "AccountSubtitle"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "Mojodi"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "FarsAmount"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "FarsiDate"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "AddDate"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "GroupID"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Seen"
        Me.DataColumn1.DataType = GetType(Object)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "UserID"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(20, 260)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(312, 40)
        Me.FlyoutPanel1.TabIndex = 93
        '
        'lblMessage
        '
        Me.lblMessage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.lblMessage.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessage.Appearance.Options.UseFont = True
        Me.lblMessage.Appearance.Options.UseForeColor = True
        Me.lblMessage.Appearance.Options.UseTextOptions = True
        Me.lblMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(312, 40)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "LabelControl7"
        '
        'optAccountTransfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1109, 661)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "optAccountTransfer"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "انتقال بين حساب ها"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage1.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.CalcEditKarmozd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditTarget.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSrcAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTargetMojodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditMoney.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSrcMojodi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTargetAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEditCheques.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditSrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgSrcAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSrcAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSrcComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTransfer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgTargetAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTargetAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTargetMojodi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTargetComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTransferDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKarmozd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage2.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.grdAccountTransfers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAccountTransfers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
