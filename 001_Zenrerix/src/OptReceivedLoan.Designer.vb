<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optReceivedLoan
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
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optReceivedLoan))
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.CalcEditReturnedAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.PersianDatePickerChequeDate = New PersianDatePicker.PersianDatePicker()
        Me.txtAccountOwner = New DevExpress.XtraEditors.TextEdit()
        Me.txtBranchName = New DevExpress.XtraEditors.TextEdit()
        Me.cmbBankName = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtChequeNo = New DevExpress.XtraEditors.TextEdit()
        Me.PersonSelector1 = New Zenrerix.PersonSelector()
        Me.btnInsert = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerLoanDate = New PersianDatePicker.PersianDatePicker()
        Me.cmbAccount = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.CalcEditAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.txtRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.rdrgrpPayKind = New DevExpress.XtraEditors.RadioGroup()
        Me.MemoExEditDesc = New DevExpress.XtraEditors.MemoExEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcgPayment = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRefNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSrcAccount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgCheque = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTransfer = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciTransferDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSrcComment = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsShowOnlyNotRefunded = New DevExpress.XtraEditors.ToggleSwitch()
        Me.grdReceivedLoans = New DevExpress.XtraGrid.GridControl()
        Me.grdviewReceivedLoans = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefundedAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReturnedAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemImageComboBoxAccounts = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colExpenseID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpenseName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTopGroup1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpesneGroup1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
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
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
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
        CType(Me.CalcEditReturnedAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccountOwner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBranchName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBankName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChequeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSrcAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgCheque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTransfer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTransferDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSrcComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage2.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.tsShowOnlyNotRefunded.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdReceivedLoans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewReceivedLoans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TabNavigationPage1.Caption = "ورود اطلاعات"
        Me.TabNavigationPage1.Controls.Add(Me.LayoutControl3)
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(1083, 566)
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.CalcEditReturnedAmount)
        Me.LayoutControl3.Controls.Add(Me.PersianDatePickerChequeDate)
        Me.LayoutControl3.Controls.Add(Me.txtAccountOwner)
        Me.LayoutControl3.Controls.Add(Me.txtBranchName)
        Me.LayoutControl3.Controls.Add(Me.cmbBankName)
        Me.LayoutControl3.Controls.Add(Me.txtChequeNo)
        Me.LayoutControl3.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl3.Controls.Add(Me.btnInsert)
        Me.LayoutControl3.Controls.Add(Me.PersianDatePickerLoanDate)
        Me.LayoutControl3.Controls.Add(Me.cmbAccount)
        Me.LayoutControl3.Controls.Add(Me.CalcEditAmount)
        Me.LayoutControl3.Controls.Add(Me.txtRefNo)
        Me.LayoutControl3.Controls.Add(Me.rdrgrpPayKind)
        Me.LayoutControl3.Controls.Add(Me.MemoExEditDesc)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControl3.Size = New System.Drawing.Size(1083, 566)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'CalcEditReturnedAmount
        '
        Me.CalcEditReturnedAmount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditReturnedAmount.Location = New System.Drawing.Point(349, 102)
        Me.CalcEditReturnedAmount.Name = "CalcEditReturnedAmount"
        Me.CalcEditReturnedAmount.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.CalcEditReturnedAmount.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcEditReturnedAmount.Properties.Appearance.Options.UseFont = True
        Me.CalcEditReturnedAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditReturnedAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditReturnedAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditReturnedAmount.Properties.Mask.EditMask = "#.###"
        Me.CalcEditReturnedAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditReturnedAmount.Size = New System.Drawing.Size(316, 28)
        Me.CalcEditReturnedAmount.StyleController = Me.LayoutControl3
        Me.CalcEditReturnedAmount.TabIndex = 94
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "فیلد نباید خالی باشد"
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditReturnedAmount, ConditionValidationRule1)
        '
        'PersianDatePickerChequeDate
        '
        Me.PersianDatePickerChequeDate.EnterMoveNextControl = False
        Me.PersianDatePickerChequeDate.LoadEmpty = False
        Me.PersianDatePickerChequeDate.Location = New System.Drawing.Point(373, 384)
        Me.PersianDatePickerChequeDate.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePickerChequeDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerChequeDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerChequeDate.Name = "PersianDatePickerChequeDate"
        Me.PersianDatePickerChequeDate.ReadOnly = False
        Me.PersianDatePickerChequeDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerChequeDate.Serial = ""
        Me.PersianDatePickerChequeDate.Size = New System.Drawing.Size(268, 30)
        Me.PersianDatePickerChequeDate.TabIndex = 94
        '
        'txtAccountOwner
        '
        Me.txtAccountOwner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAccountOwner.EditValue = ""
        Me.txtAccountOwner.Location = New System.Drawing.Point(373, 360)
        Me.txtAccountOwner.Name = "txtAccountOwner"
        Me.txtAccountOwner.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtAccountOwner.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAccountOwner.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAccountOwner.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAccountOwner.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtAccountOwner.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAccountOwner.Size = New System.Drawing.Size(268, 20)
        Me.txtAccountOwner.StyleController = Me.LayoutControl3
        Me.txtAccountOwner.TabIndex = 94
        Me.txtAccountOwner.Visible = False
        '
        'txtBranchName
        '
        Me.txtBranchName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBranchName.EditValue = ""
        Me.txtBranchName.Location = New System.Drawing.Point(373, 336)
        Me.txtBranchName.Name = "txtBranchName"
        Me.txtBranchName.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtBranchName.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBranchName.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtBranchName.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBranchName.Properties.MaxLength = 50
        Me.txtBranchName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtBranchName.Size = New System.Drawing.Size(268, 20)
        Me.txtBranchName.StyleController = Me.LayoutControl3
        Me.txtBranchName.TabIndex = 94
        Me.txtBranchName.Visible = False
        '
        'cmbBankName
        '
        Me.cmbBankName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbBankName.Location = New System.Drawing.Point(373, 312)
        Me.cmbBankName.Name = "cmbBankName"
        Me.cmbBankName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBankName.Properties.Items.AddRange(New Object() {"انصار", "اقتصاد نوین", "ایران زمین", "توسعه صادرات", "توسعه تعاون", "تجارت", "پارسیان", "پست بانک", "پاسارگاد", "صادرات", "صنعت و معدن", "سرمایه", "سپه", "شهر", "سامان", "مسکن", "کشاورزی", "کارآفرین", "رسالت", "رفاه کارگران", "قوامین", "دی", "آینده", "اقتصاد نوین", "موسسه اعتباری غیر بانکی", "خصوصی", "ملی", "بنک ملت", "رسالت", "انصار", "گردشگری"})
        Me.cmbBankName.Properties.Sorted = True
        Me.cmbBankName.Size = New System.Drawing.Size(268, 20)
        Me.cmbBankName.StyleController = Me.LayoutControl3
        Me.cmbBankName.TabIndex = 94
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtChequeNo.EditValue = ""
        Me.txtChequeNo.Location = New System.Drawing.Point(373, 288)
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtChequeNo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtChequeNo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtChequeNo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtChequeNo.Size = New System.Drawing.Size(268, 20)
        Me.txtChequeNo.StyleController = Me.LayoutControl3
        Me.txtChequeNo.TabIndex = 94
        Me.txtChequeNo.Visible = False
        '
        'PersonSelector1
        '
        Me.PersonSelector1.CanAdd = True
        Me.PersonSelector1.CanClear = True
        Me.PersonSelector1.EditValue = 0
        Me.PersonSelector1.Location = New System.Drawing.Point(349, 4)
        Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.PersonSelector1.Name = "PersonSelector1"
        Me.PersonSelector1.ReadOnly = False
        Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PersonSelector1.ShowBankAccountColumn = False
        Me.PersonSelector1.ShowUnitCodeColumn = False
        Me.PersonSelector1.Size = New System.Drawing.Size(316, 28)
        Me.PersonSelector1.TabIndex = 85
        Me.PersonSelector1.WithUnknown = False
        '
        'btnInsert
        '
        Me.btnInsert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnInsert.Image = CType(resources.GetObject("btnInsert.Image"), System.Drawing.Image)
        Me.btnInsert.Location = New System.Drawing.Point(349, 490)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(385, 38)
        Me.btnInsert.StyleController = Me.LayoutControl3
        Me.btnInsert.TabIndex = 10
        Me.btnInsert.Text = "ثبت"
        Me.btnInsert.ToolTip = "ثبت دریافت وام"
        '
        'PersianDatePickerLoanDate
        '
        Me.PersianDatePickerLoanDate.EnterMoveNextControl = False
        Me.PersianDatePickerLoanDate.LoadEmpty = False
        Me.PersianDatePickerLoanDate.Location = New System.Drawing.Point(349, 68)
        Me.PersianDatePickerLoanDate.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePickerLoanDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerLoanDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerLoanDate.Name = "PersianDatePickerLoanDate"
        Me.PersianDatePickerLoanDate.ReadOnly = False
        Me.PersianDatePickerLoanDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerLoanDate.Serial = ""
        Me.PersianDatePickerLoanDate.Size = New System.Drawing.Size(316, 30)
        Me.PersianDatePickerLoanDate.TabIndex = 57
        '
        'cmbAccount
        '
        Me.cmbAccount.Location = New System.Drawing.Point(361, 164)
        Me.cmbAccount.Name = "cmbAccount"
        Me.cmbAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccount.Properties.Sorted = True
        Me.cmbAccount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccount.Size = New System.Drawing.Size(292, 20)
        Me.cmbAccount.StyleController = Me.LayoutControl3
        Me.cmbAccount.TabIndex = 2
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "فیلد نباید خالی باشد"
        Me.DxValidationProvider1.SetValidationRule(Me.cmbAccount, ConditionValidationRule2)
        '
        'CalcEditAmount
        '
        Me.CalcEditAmount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditAmount.Location = New System.Drawing.Point(349, 36)
        Me.CalcEditAmount.Name = "CalcEditAmount"
        Me.CalcEditAmount.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.CalcEditAmount.Properties.Appearance.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcEditAmount.Properties.Appearance.Options.UseFont = True
        Me.CalcEditAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditAmount.Properties.Mask.EditMask = "#.###"
        Me.CalcEditAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditAmount.Size = New System.Drawing.Size(316, 28)
        Me.CalcEditAmount.StyleController = Me.LayoutControl3
        Me.CalcEditAmount.TabIndex = 4
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "فیلد نباید خالی باشد"
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditAmount, ConditionValidationRule3)
        '
        'txtRefNo
        '
        Me.txtRefNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRefNo.EditValue = ""
        Me.txtRefNo.Location = New System.Drawing.Point(361, 430)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Size = New System.Drawing.Size(292, 20)
        Me.txtRefNo.StyleController = Me.LayoutControl3
        Me.txtRefNo.TabIndex = 59
        Me.txtRefNo.Visible = False
        '
        'rdrgrpPayKind
        '
        Me.rdrgrpPayKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdrgrpPayKind.EditValue = CType(1, Byte)
        Me.rdrgrpPayKind.Location = New System.Drawing.Point(361, 188)
        Me.rdrgrpPayKind.Name = "rdrgrpPayKind"
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpPayKind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpPayKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "نقدی"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "چک مدت دار"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "فیش بانکی"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "واریز مستقیم به حساب شخص")})
        Me.rdrgrpPayKind.Size = New System.Drawing.Size(292, 66)
        Me.rdrgrpPayKind.StyleController = Me.LayoutControl3
        Me.rdrgrpPayKind.TabIndex = 70
        '
        'MemoExEditDesc
        '
        Me.MemoExEditDesc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditDesc.Location = New System.Drawing.Point(349, 466)
        Me.MemoExEditDesc.Name = "MemoExEditDesc"
        Me.MemoExEditDesc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditDesc.Properties.ShowIcon = False
        Me.MemoExEditDesc.Size = New System.Drawing.Size(316, 20)
        Me.MemoExEditDesc.StyleController = Me.LayoutControl3
        Me.MemoExEditDesc.TabIndex = 9
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcgPayment, Me.lciTransfer, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.lciTransferDate, Me.LayoutControlItem7, Me.LayoutControlItem4, Me.lciSrcComment, Me.EmptySpaceItem5, Me.LayoutControlItem15})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1083, 566)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'lcgPayment
        '
        Me.lcgPayment.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.lciRefNo, Me.lciSrcAccount, Me.lcgCheque})
        Me.lcgPayment.Location = New System.Drawing.Point(345, 130)
        Me.lcgPayment.Name = "lcgPayment"
        Me.lcgPayment.Size = New System.Drawing.Size(389, 332)
        Me.lcgPayment.Text = "ماده زمانی"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.rdrgrpPayKind
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem3.Name = "LCIPayMethod"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(365, 70)
        Me.LayoutControlItem3.Text = "روش پرداخت"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(66, 13)
        '
        'lciRefNo
        '
        Me.lciRefNo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRefNo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRefNo.Control = Me.txtRefNo
        Me.lciRefNo.Location = New System.Drawing.Point(0, 266)
        Me.lciRefNo.Name = "LCIRefNo"
        Me.lciRefNo.Size = New System.Drawing.Size(365, 24)
        Me.lciRefNo.Text = "شماره مرجع"
        Me.lciRefNo.TextSize = New System.Drawing.Size(66, 13)
        '
        'lciSrcAccount
        '
        Me.lciSrcAccount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciSrcAccount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciSrcAccount.Control = Me.cmbAccount
        Me.lciSrcAccount.Location = New System.Drawing.Point(0, 0)
        Me.lciSrcAccount.Name = "lciSrcAccount"
        Me.lciSrcAccount.Size = New System.Drawing.Size(365, 24)
        Me.lciSrcAccount.Text = "شماره حساب"
        Me.lciSrcAccount.TextSize = New System.Drawing.Size(66, 13)
        '
        'lcgCheque
        '
        Me.lcgCheque.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem6, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14})
        Me.lcgCheque.Location = New System.Drawing.Point(0, 94)
        Me.lcgCheque.Name = "lcgCheque"
        Me.lcgCheque.Size = New System.Drawing.Size(365, 172)
        Me.lcgCheque.Text = "خصوصیات چک"
        Me.lcgCheque.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.txtChequeNo
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(341, 24)
        Me.LayoutControlItem2.Text = "شماره چک"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(66, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem6.Control = Me.cmbBankName
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(341, 24)
        Me.LayoutControlItem6.Text = "نام بانک"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(66, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem12.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem12.Control = Me.txtBranchName
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(341, 24)
        Me.LayoutControlItem12.Text = "نام شعبه"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(66, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem13.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem13.Control = Me.txtAccountOwner
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(341, 24)
        Me.LayoutControlItem13.Text = "صاحب حساب :"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(66, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem14.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem14.Control = Me.PersianDatePickerChequeDate
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(341, 34)
        Me.LayoutControlItem14.Text = "تاریخ چک"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(66, 13)
        '
        'lciTransfer
        '
        Me.lciTransfer.Control = Me.btnInsert
        Me.lciTransfer.Location = New System.Drawing.Point(345, 486)
        Me.lciTransfer.Name = "LayoutControlItem1"
        Me.lciTransfer.Size = New System.Drawing.Size(389, 42)
        Me.lciTransfer.TextSize = New System.Drawing.Size(0, 0)
        Me.lciTransfer.TextVisible = False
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
        'lciTransferDate
        '
        Me.lciTransferDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciTransferDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciTransferDate.Control = Me.PersianDatePickerLoanDate
        Me.lciTransferDate.Location = New System.Drawing.Point(345, 64)
        Me.lciTransferDate.Name = "lciTransferDate"
        Me.lciTransferDate.Size = New System.Drawing.Size(389, 34)
        Me.lciTransferDate.Text = "تاریخ دریافت"
        Me.lciTransferDate.TextSize = New System.Drawing.Size(66, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem7.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem7.Control = Me.PersonSelector1
        Me.LayoutControlItem7.Location = New System.Drawing.Point(345, 0)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(0, 32)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(122, 32)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(389, 32)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "شخص"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(66, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.CalcEditAmount
        Me.LayoutControlItem4.Location = New System.Drawing.Point(345, 32)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(389, 32)
        Me.LayoutControlItem4.Text = "مبلغ"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(66, 13)
        '
        'lciSrcComment
        '
        Me.lciSrcComment.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciSrcComment.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciSrcComment.Control = Me.MemoExEditDesc
        Me.lciSrcComment.Location = New System.Drawing.Point(345, 462)
        Me.lciSrcComment.Name = "lciSrcComment"
        Me.lciSrcComment.Size = New System.Drawing.Size(389, 24)
        Me.lciSrcComment.Text = "شرح نوع عملیات"
        Me.lciSrcComment.TextSize = New System.Drawing.Size(66, 13)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(345, 528)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(389, 34)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.CalcEditReturnedAmount
        Me.LayoutControlItem15.Location = New System.Drawing.Point(345, 98)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(389, 32)
        Me.LayoutControlItem15.Text = "مبلغ بازپرداخت شده"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(66, 13)
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "نمایش"
        Me.TabNavigationPage2.Controls.Add(Me.LayoutControl2)
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(1083, 566)
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.tsShowOnlyNotRefunded)
        Me.LayoutControl2.Controls.Add(Me.grdReceivedLoans)
        Me.LayoutControl2.Controls.Add(Me.btnEdit)
        Me.LayoutControl2.Controls.Add(Me.btnDelete)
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
        'tsShowOnlyNotRefunded
        '
        Me.tsShowOnlyNotRefunded.Location = New System.Drawing.Point(12, 12)
        Me.tsShowOnlyNotRefunded.Name = "tsShowOnlyNotRefunded"
        Me.tsShowOnlyNotRefunded.Properties.OffText = "خیر"
        Me.tsShowOnlyNotRefunded.Properties.OnText = "بلی"
        Me.tsShowOnlyNotRefunded.Size = New System.Drawing.Size(107, 24)
        Me.tsShowOnlyNotRefunded.StyleController = Me.LayoutControl2
        Me.tsShowOnlyNotRefunded.TabIndex = 95
        '
        'grdReceivedLoans
        '
        Me.grdReceivedLoans.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdReceivedLoans.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdReceivedLoans.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdReceivedLoans.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdReceivedLoans.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdReceivedLoans.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdReceivedLoans.EmbeddedNavigator.TextStringFormat = "شماره ردیف {0}  از تعداد {1}"
        Me.grdReceivedLoans.Font = New System.Drawing.Font("B Yekan", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdReceivedLoans.Location = New System.Drawing.Point(12, 40)
        Me.grdReceivedLoans.MainView = Me.grdviewReceivedLoans
        Me.grdReceivedLoans.Name = "grdReceivedLoans"
        Me.grdReceivedLoans.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemImageComboBoxAccounts, Me.RepositoryItemSearchLookUpEdit1, Me.RepositoryItemSearchLookUpEdit2})
        Me.grdReceivedLoans.Size = New System.Drawing.Size(1059, 484)
        Me.grdReceivedLoans.TabIndex = 3
        Me.grdReceivedLoans.UseEmbeddedNavigator = True
        Me.grdReceivedLoans.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewReceivedLoans})
        '
        'grdviewReceivedLoans
        '
        Me.grdviewReceivedLoans.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewReceivedLoans.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewReceivedLoans.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.grdviewReceivedLoans.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewReceivedLoans.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewReceivedLoans.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewReceivedLoans.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewReceivedLoans.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewReceivedLoans.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewReceivedLoans.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewReceivedLoans.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewReceivedLoans.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewReceivedLoans.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewReceivedLoans.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewReceivedLoans.AppearancePrint.Row.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewReceivedLoans.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewReceivedLoans.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colPersonName, Me.colRefundedAmount, Me.colAmount, Me.colDate, Me.colCostId, Me.colDuesId, Me.colDescription, Me.colReturnedAmount})
        Me.grdviewReceivedLoans.GridControl = Me.grdReceivedLoans
        Me.grdviewReceivedLoans.GroupPanelText = "گروهبندی بر اساس ستون مورد نظر"
        Me.grdviewReceivedLoans.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", Me.colAmount, "")})
        Me.grdviewReceivedLoans.Name = "grdviewReceivedLoans"
        Me.grdviewReceivedLoans.OptionsFind.FindNullPrompt = "مقدار مورد نظر را تایپ کنید ..."
        Me.grdviewReceivedLoans.OptionsFind.ShowCloseButton = False
        Me.grdviewReceivedLoans.OptionsPrint.PrintFilterInfo = True
        Me.grdviewReceivedLoans.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewReceivedLoans.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewReceivedLoans.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewReceivedLoans.OptionsView.RowAutoHeight = True
        Me.grdviewReceivedLoans.OptionsView.ShowFooter = True
        Me.grdviewReceivedLoans.OptionsView.ShowGroupPanel = False
        Me.grdviewReceivedLoans.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDate, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colId
        '
        Me.colId.AppearanceCell.Options.UseTextOptions = True
        Me.colId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colId.Caption = "شماره"
        Me.colId.FieldName = "Id"
        Me.colId.MaxWidth = 60
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.AllowEdit = False
        Me.colId.OptionsColumn.AllowFocus = False
        Me.colId.OptionsColumn.ReadOnly = True
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        Me.colId.Width = 42
        '
        'colPersonName
        '
        Me.colPersonName.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonName.Caption = "نام و نام خانوادگی"
        Me.colPersonName.FieldName = "PersonName"
        Me.colPersonName.MinWidth = 50
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.OptionsColumn.AllowEdit = False
        Me.colPersonName.OptionsColumn.AllowFocus = False
        Me.colPersonName.OptionsColumn.ReadOnly = True
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 2
        Me.colPersonName.Width = 240
        '
        'colRefundedAmount
        '
        Me.colRefundedAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colRefundedAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRefundedAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colRefundedAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRefundedAmount.Caption = "مبلغ بازپرداخت شد"
        Me.colRefundedAmount.DisplayFormat.FormatString = "#.###"
        Me.colRefundedAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRefundedAmount.FieldName = "RefundedAmount"
        Me.colRefundedAmount.MinWidth = 70
        Me.colRefundedAmount.Name = "colRefundedAmount"
        Me.colRefundedAmount.OptionsColumn.AllowEdit = False
        Me.colRefundedAmount.OptionsColumn.AllowFocus = False
        Me.colRefundedAmount.OptionsColumn.ReadOnly = True
        Me.colRefundedAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RefundedAmount", "{0:#.###}")})
        Me.colRefundedAmount.Visible = True
        Me.colRefundedAmount.VisibleIndex = 5
        Me.colRefundedAmount.Width = 171
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.Caption = "مبلغ"
        Me.colAmount.DisplayFormat.FormatString = "#.###"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.MinWidth = 70
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowFocus = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0:#.###}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 3
        Me.colAmount.Width = 198
        '
        'colDate
        '
        Me.colDate.AppearanceCell.Options.UseTextOptions = True
        Me.colDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.Caption = "تاریخ دریافت"
        Me.colDate.FieldName = "LoanDate"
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
        'colCostId
        '
        Me.colCostId.AppearanceCell.Options.UseTextOptions = True
        Me.colCostId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCostId.Caption = "کد مرکز هزینه"
        Me.colCostId.FieldName = "CostId"
        Me.colCostId.MaxWidth = 70
        Me.colCostId.MinWidth = 70
        Me.colCostId.Name = "colCostId"
        Me.colCostId.OptionsColumn.AllowEdit = False
        Me.colCostId.OptionsColumn.AllowFocus = False
        Me.colCostId.OptionsColumn.ReadOnly = True
        Me.colCostId.Visible = True
        Me.colCostId.VisibleIndex = 7
        Me.colCostId.Width = 70
        '
        'colDuesId
        '
        Me.colDuesId.AppearanceCell.Options.UseTextOptions = True
        Me.colDuesId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDuesId.Caption = "کد طرح تفضیلی"
        Me.colDuesId.FieldName = "DuesId"
        Me.colDuesId.MaxWidth = 70
        Me.colDuesId.MinWidth = 70
        Me.colDuesId.Name = "colDuesId"
        Me.colDuesId.OptionsColumn.AllowEdit = False
        Me.colDuesId.OptionsColumn.AllowFocus = False
        Me.colDuesId.OptionsColumn.ReadOnly = True
        Me.colDuesId.Visible = True
        Me.colDuesId.VisibleIndex = 6
        Me.colDuesId.Width = 70
        '
        'colDescription
        '
        Me.colDescription.Caption = "شرح عملیات"
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.OptionsColumn.AllowFocus = False
        Me.colDescription.OptionsColumn.ReadOnly = True
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 8
        Me.colDescription.Width = 46
        '
        'colReturnedAmount
        '
        Me.colReturnedAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colReturnedAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colReturnedAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colReturnedAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colReturnedAmount.Caption = "مبلغ بازپرداخت شده"
        Me.colReturnedAmount.DisplayFormat.FormatString = "#.###"
        Me.colReturnedAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colReturnedAmount.FieldName = "ReturnedAmount"
        Me.colReturnedAmount.MinWidth = 100
        Me.colReturnedAmount.Name = "colReturnedAmount"
        Me.colReturnedAmount.OptionsColumn.AllowEdit = False
        Me.colReturnedAmount.OptionsColumn.AllowFocus = False
        Me.colReturnedAmount.OptionsColumn.ReadOnly = True
        Me.colReturnedAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ReturnedAmount", "{0:#.###}")})
        Me.colReturnedAmount.Visible = True
        Me.colReturnedAmount.VisibleIndex = 4
        Me.colReturnedAmount.Width = 126
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'RepositoryItemImageComboBoxAccounts
        '
        Me.RepositoryItemImageComboBoxAccounts.AutoHeight = False
        Me.RepositoryItemImageComboBoxAccounts.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxAccounts.Name = "RepositoryItemImageComboBoxAccounts"
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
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
        Me.colExpenseName1.Caption = "شرح هزینه"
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
        Me.colTopGroup1.Caption = "ماده"
        Me.colTopGroup1.FieldName = "Top"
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
        Me.colExpesneGroup1.Caption = "گروه هزینه"
        Me.colExpesneGroup1.FieldName = "ExpenseGroupName"
        Me.colExpesneGroup1.Name = "colExpesneGroup1"
        Me.colExpesneGroup1.Visible = True
        Me.colExpesneGroup1.VisibleIndex = 1
        '
        'RepositoryItemSearchLookUpEdit2
        '
        Me.RepositoryItemSearchLookUpEdit2.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit2.DisplayMember = "OptionalName"
        Me.RepositoryItemSearchLookUpEdit2.Name = "RepositoryItemSearchLookUpEdit2"
        Me.RepositoryItemSearchLookUpEdit2.ValueMember = "OptionalCode"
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
        Me.btnEdit.Location = New System.Drawing.Point(994, 528)
        Me.btnEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEdit.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(77, 26)
        Me.btnEdit.StyleController = Me.LayoutControl2
        Me.btnEdit.TabIndex = 94
        Me.btnEdit.Text = "ویرایش"
        Me.btnEdit.ToolTip = "ویرایش اطلاعات دریافت وام خاب شده"
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Options.UseTextOptions = True
        Me.btnDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(914, 528)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDelete.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(76, 26)
        Me.btnDelete.StyleController = Me.LayoutControl2
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.ToolTip = "حذف"
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(831, 528)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(79, 26)
        Me.btnPrint.StyleController = Me.LayoutControl2
        Me.btnPrint.TabIndex = 65
        Me.btnPrint.Text = "چاپ"
        Me.btnPrint.ToolTip = "نمایش پیشنمایش چاپ"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem10, Me.LayoutControlItem5, Me.LayoutControlItem11, Me.EmptySpaceItem1, Me.LayoutControlItem8, Me.EmptySpaceItem6})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1083, 566)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdReceivedLoans
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 28)
        Me.LayoutControlItem1.Name = "LCIgrd"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1063, 488)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnDelete
        Me.LayoutControlItem10.Location = New System.Drawing.Point(902, 516)
        Me.LayoutControlItem10.Name = "LCIBtnDelete"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(80, 30)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnEdit
        Me.LayoutControlItem5.Location = New System.Drawing.Point(982, 516)
        Me.LayoutControlItem5.Name = "LCIBtnEdit"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(81, 30)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnPrint
        Me.LayoutControlItem11.Location = New System.Drawing.Point(819, 516)
        Me.LayoutControlItem11.MinSize = New System.Drawing.Size(83, 26)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(83, 30)
        Me.LayoutControlItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 516)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(819, 30)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.tsShowOnlyNotRefunded
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(294, 28)
        Me.LayoutControlItem8.Text = "نمایش فقط بازپرداخت نشده ها"
        Me.LayoutControlItem8.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(180, 13)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(294, 0)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(769, 28)
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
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
        Me.btnClose.Text = "بستن"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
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
        Me.lciClose.CustomizationFormText = "LayoutControlItem5"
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
        Me.DataSet.DataSetName = "NewDataSet3"
        Me.DataSet.Tables.AddRange(New System.Data.DataTable() {Me.DataTable2})
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn1, Me.DataColumn2})
        Me.DataTable2.TableName = "ExpenseTransactions"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "id"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "date"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "createddate"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "PayMethod"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "amount"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "extra"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "accounter"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "description"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "category"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "expenseid"
        Me.DataColumn1.DataType = GetType(Object)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "costid"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Excel files(*.csv)|*.csv"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(35, 260)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(312, 40)
        Me.FlyoutPanel1.TabIndex = 93
        '
        'lblMessage
        '
        Me.lblMessage.Appearance.Font = New System.Drawing.Font("B Yekan", 12.0!)
        Me.lblMessage.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMessage.Appearance.Options.UseFont = True
        Me.lblMessage.Appearance.Options.UseForeColor = True
        Me.lblMessage.Appearance.Options.UseTextOptions = True
        Me.lblMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(312, 40)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "ثبت دریافت جدید با موفقیت انجام شد."
        '
        'optReceivedLoan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1109, 661)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "optReceivedLoan"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "دریافت وام"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage1.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.CalcEditReturnedAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccountOwner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBranchName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBankName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChequeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgPayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSrcAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgCheque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTransfer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTransferDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSrcComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage2.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tsShowOnlyNotRefunded.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdReceivedLoans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewReceivedLoans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents btnInsert As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataSet As System.Data.DataSet
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents MemoExEditDesc As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents CalcEditAmount As DevExpress.XtraEditors.CalcEdit
    Public WithEvents cmbAccount As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PersianDatePickerLoanDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciClose As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents grdReceivedLoans As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewReceivedLoans As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPersonName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRefundedAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colExpenseID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpenseName1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTopGroup1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpesneGroup1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemImageComboBoxGroups As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemImageComboBoxAccounts As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemSearchLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit2View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rdrgrpPayKind As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents txtRefNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcgPayment As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciSrcAccount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciRefNo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciSrcComment As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciTransferDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciTransfer As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TabNavigationPage2 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PersonSelector1 As PersonSelector
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents tsShowOnlyNotRefunded As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents colCostId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtChequeNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbBankName As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtBranchName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtAccountOwner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerChequeDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgCheque As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents CalcEditReturnedAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colReturnedAmount As DevExpress.XtraGrid.Columns.GridColumn
End Class
