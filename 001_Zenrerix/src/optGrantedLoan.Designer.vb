<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optGrantedLoan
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optGrantedLoan))
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.CalcEditReturnedAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.CalcEditKarmozd = New DevExpress.XtraEditors.CalcEdit()
        Me.PersonSelector1 = New Zenrerix.PersonSelector()
        Me.btnInsert = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerLoanDate = New PersianDatePicker.PersianDatePicker()
        Me.cmbAccount = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.CalcEditAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.txtRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.SearchLookUpEditCheques = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rdrgrpPayKind = New DevExpress.XtraEditors.RadioGroup()
        Me.MemoExEditDesc = New DevExpress.XtraEditors.MemoExEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcgPayment = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRefNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciCheques = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSrcAccount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciKarmozd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTransfer = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciTransferDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciSrcComment = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.tsShowOnlyNotRefunded = New DevExpress.XtraEditors.ToggleSwitch()
        Me.grdGrantedLoans = New DevExpress.XtraGrid.GridControl()
        Me.grdviewGrantedLoans = New DevExpress.XtraGrid.Views.Grid.GridView()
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
        CType(Me.CalcEditKarmozd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEditCheques.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSrcAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKarmozd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTransfer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTransferDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSrcComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage2.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.tsShowOnlyNotRefunded.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdGrantedLoans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewGrantedLoans, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TabNavigationPage1.Caption = "ثبت وام جدید"
        Me.TabNavigationPage1.Controls.Add(Me.LayoutControl3)
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(1083, 566)
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.CalcEditReturnedAmount)
        Me.LayoutControl3.Controls.Add(Me.CalcEditKarmozd)
        Me.LayoutControl3.Controls.Add(Me.PersonSelector1)
        Me.LayoutControl3.Controls.Add(Me.btnInsert)
        Me.LayoutControl3.Controls.Add(Me.PersianDatePickerLoanDate)
        Me.LayoutControl3.Controls.Add(Me.cmbAccount)
        Me.LayoutControl3.Controls.Add(Me.CalcEditAmount)
        Me.LayoutControl3.Controls.Add(Me.txtRefNo)
        Me.LayoutControl3.Controls.Add(Me.SearchLookUpEditCheques)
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
        Me.CalcEditReturnedAmount.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcEditReturnedAmount.Properties.Appearance.Options.UseFont = True
        Me.CalcEditReturnedAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditReturnedAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditReturnedAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditReturnedAmount.Properties.Mask.EditMask = "n0"
        Me.CalcEditReturnedAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditReturnedAmount.Size = New System.Drawing.Size(316, 28)
        Me.CalcEditReturnedAmount.StyleController = Me.LayoutControl3
        Me.CalcEditReturnedAmount.TabIndex = 95
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "فیلد نمی تواند خالی باشد"
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditReturnedAmount, ConditionValidationRule1)
        '
        'CalcEditKarmozd
        '
        Me.CalcEditKarmozd.Location = New System.Drawing.Point(366, 362)
        Me.CalcEditKarmozd.Name = "CalcEditKarmozd"
        Me.CalcEditKarmozd.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditKarmozd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditKarmozd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditKarmozd.Properties.Mask.EditMask = "n0"
        Me.CalcEditKarmozd.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditKarmozd.Properties.MaxLength = 10
        Me.CalcEditKarmozd.Size = New System.Drawing.Size(282, 20)
        Me.CalcEditKarmozd.StyleController = Me.LayoutControl3
        Me.CalcEditKarmozd.TabIndex = 94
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
        Me.btnInsert.Location = New System.Drawing.Point(349, 427)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(385, 38)
        Me.btnInsert.StyleController = Me.LayoutControl3
        Me.btnInsert.TabIndex = 10
        Me.btnInsert.Text = "ثبت"
        Me.btnInsert.ToolTip = "ثبت پرداخت"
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
        Me.PersianDatePickerLoanDate.Serial = "PERSIAN_DATE_PICKER_SERIAL"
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
        ConditionValidationRule2.ErrorText = "فیلد نمی تواند خالی باشد"
        Me.DxValidationProvider1.SetValidationRule(Me.cmbAccount, ConditionValidationRule2)
        '
        'CalcEditAmount
        '
        Me.CalcEditAmount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditAmount.Location = New System.Drawing.Point(349, 36)
        Me.CalcEditAmount.Name = "CalcEditAmount"
        Me.CalcEditAmount.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.CalcEditAmount.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcEditAmount.Properties.Appearance.Options.UseFont = True
        Me.CalcEditAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditAmount.Properties.Mask.EditMask = "n0"
        Me.CalcEditAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditAmount.Size = New System.Drawing.Size(316, 28)
        Me.CalcEditAmount.StyleController = Me.LayoutControl3
        Me.CalcEditAmount.TabIndex = 4
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "فیلد نمی تواند خالی باشد"
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditAmount, ConditionValidationRule3)
        '
        'txtRefNo
        '
        Me.txtRefNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRefNo.EditValue = ""
        Me.txtRefNo.Location = New System.Drawing.Point(361, 315)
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
        'SearchLookUpEditCheques
        '
        Me.SearchLookUpEditCheques.Location = New System.Drawing.Point(361, 291)
        Me.SearchLookUpEditCheques.Name = "SearchLookUpEditCheques"
        Me.SearchLookUpEditCheques.Properties.ActionButtonIndex = 1
        Me.SearchLookUpEditCheques.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchLookUpEditCheques.Properties.DisplayMember = "SerialText"
        Me.SearchLookUpEditCheques.Properties.NullText = ""
        Me.SearchLookUpEditCheques.Properties.ValueMember = "Id"
        Me.SearchLookUpEditCheques.Properties.View = Me.GridView4
        Me.SearchLookUpEditCheques.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SearchLookUpEditCheques.Size = New System.Drawing.Size(292, 20)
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
        Me.GridColumn5.FieldName = "Id"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "شماره چک"
        Me.GridColumn6.FieldName = "SerialText"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "تاریخ سررسید"
        Me.GridColumn7.FieldName = "DueDate"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 1
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "مبلغ چک"
        Me.GridColumn8.FieldName = "Amount"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 2
        '
        'rdrgrpPayKind
        '
        Me.rdrgrpPayKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdrgrpPayKind.EditValue = CType(1, Byte)
        Me.rdrgrpPayKind.Location = New System.Drawing.Point(361, 188)
        Me.rdrgrpPayKind.Name = "rdrgrpPayKind"
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpPayKind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpPayKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "نقد"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "انتقال"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "چک"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "سایر")})
        Me.rdrgrpPayKind.Size = New System.Drawing.Size(292, 99)
        Me.rdrgrpPayKind.StyleController = Me.LayoutControl3
        Me.rdrgrpPayKind.TabIndex = 70
        '
        'MemoExEditDesc
        '
        Me.MemoExEditDesc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditDesc.Location = New System.Drawing.Point(349, 403)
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
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcgPayment, Me.lciTransfer, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.lciTransferDate, Me.LayoutControlItem7, Me.LayoutControlItem4, Me.lciSrcComment, Me.EmptySpaceItem5, Me.LayoutControlItem6})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1083, 566)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'lcgPayment
        '
        Me.lcgPayment.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.lciRefNo, Me.lciCheques, Me.lciSrcAccount, Me.LayoutControlGroup4})
        Me.lcgPayment.Location = New System.Drawing.Point(345, 130)
        Me.lcgPayment.Name = "lcgPayment"
        Me.lcgPayment.Size = New System.Drawing.Size(389, 269)
        Me.lcgPayment.Text = "مهیا کننده نقدینگی"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.rdrgrpPayKind
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(365, 103)
        Me.LayoutControlItem3.Text = "روش پرداخت"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(66, 13)
        '
        'lciRefNo
        '
        Me.lciRefNo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRefNo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRefNo.Control = Me.txtRefNo
        Me.lciRefNo.Location = New System.Drawing.Point(0, 151)
        Me.lciRefNo.Name = "lciRefNo"
        Me.lciRefNo.Size = New System.Drawing.Size(365, 24)
        Me.lciRefNo.Text = "شماره پیگیری"
        Me.lciRefNo.TextSize = New System.Drawing.Size(66, 13)
        '
        'lciCheques
        '
        Me.lciCheques.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCheques.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCheques.Control = Me.SearchLookUpEditCheques
        Me.lciCheques.Location = New System.Drawing.Point(0, 127)
        Me.lciCheques.Name = "lciCheques"
        Me.lciCheques.Size = New System.Drawing.Size(365, 24)
        Me.lciCheques.Text = "شماره چک"
        Me.lciCheques.TextSize = New System.Drawing.Size(66, 13)
        '
        'lciSrcAccount
        '
        Me.lciSrcAccount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciSrcAccount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciSrcAccount.Control = Me.cmbAccount
        Me.lciSrcAccount.Location = New System.Drawing.Point(0, 0)
        Me.lciSrcAccount.Name = "lciSrcAccount"
        Me.lciSrcAccount.Size = New System.Drawing.Size(365, 24)
        Me.lciSrcAccount.Text = "حساب مبدا"
        Me.lciSrcAccount.TextSize = New System.Drawing.Size(66, 13)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciKarmozd})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 175)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(365, 52)
        Me.LayoutControlGroup4.Text = "کارمزد کسر شده"
        '
        'lciKarmozd
        '
        Me.lciKarmozd.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciKarmozd.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciKarmozd.Control = Me.CalcEditKarmozd
        Me.lciKarmozd.Location = New System.Drawing.Point(0, 0)
        Me.lciKarmozd.Name = "lciKarmozd"
        Me.lciKarmozd.Size = New System.Drawing.Size(355, 24)
        Me.lciKarmozd.Text = "کارمزد"
        Me.lciKarmozd.TextSize = New System.Drawing.Size(66, 13)
        '
        'lciTransfer
        '
        Me.lciTransfer.Control = Me.btnInsert
        Me.lciTransfer.Location = New System.Drawing.Point(345, 423)
        Me.lciTransfer.Name = "lciTransfer"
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
        Me.lciTransferDate.Text = "تاریخ"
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
        Me.LayoutControlItem7.Text = "طرف حساب"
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
        Me.lciSrcComment.Location = New System.Drawing.Point(345, 399)
        Me.lciSrcComment.Name = "lciSrcComment"
        Me.lciSrcComment.Size = New System.Drawing.Size(389, 24)
        Me.lciSrcComment.Text = "شرح سند"
        Me.lciSrcComment.TextSize = New System.Drawing.Size(66, 13)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(345, 465)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(389, 97)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.CalcEditReturnedAmount
        Me.LayoutControlItem6.Location = New System.Drawing.Point(345, 98)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(389, 32)
        Me.LayoutControlItem6.Text = "تسویه شده"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(66, 13)
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "وام های اعطا شده"
        Me.TabNavigationPage2.Controls.Add(Me.LayoutControl2)
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(1083, 566)
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.tsShowOnlyNotRefunded)
        Me.LayoutControl2.Controls.Add(Me.grdGrantedLoans)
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
        Me.tsShowOnlyNotRefunded.Location = New System.Drawing.Point(2, 2)
        Me.tsShowOnlyNotRefunded.Name = "tsShowOnlyNotRefunded"
        Me.tsShowOnlyNotRefunded.Properties.OffText = "خیر"
        Me.tsShowOnlyNotRefunded.Properties.OnText = "بلی"
        Me.tsShowOnlyNotRefunded.Size = New System.Drawing.Size(113, 24)
        Me.tsShowOnlyNotRefunded.StyleController = Me.LayoutControl2
        Me.tsShowOnlyNotRefunded.TabIndex = 95
        '
        'grdGrantedLoans
        '
        Me.grdGrantedLoans.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdGrantedLoans.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdGrantedLoans.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdGrantedLoans.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdGrantedLoans.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdGrantedLoans.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdGrantedLoans.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdGrantedLoans.Font = New System.Drawing.Font("B Nazanin", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdGrantedLoans.Location = New System.Drawing.Point(2, 30)
        Me.grdGrantedLoans.MainView = Me.grdviewGrantedLoans
        Me.grdGrantedLoans.Name = "grdGrantedLoans"
        Me.grdGrantedLoans.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemImageComboBoxAccounts, Me.RepositoryItemSearchLookUpEdit1, Me.RepositoryItemSearchLookUpEdit2})
        Me.grdGrantedLoans.Size = New System.Drawing.Size(1079, 504)
        Me.grdGrantedLoans.TabIndex = 3
        Me.grdGrantedLoans.UseEmbeddedNavigator = True
        Me.grdGrantedLoans.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewGrantedLoans})
        '
        'grdviewGrantedLoans
        '
        Me.grdviewGrantedLoans.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewGrantedLoans.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewGrantedLoans.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.grdviewGrantedLoans.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewGrantedLoans.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewGrantedLoans.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewGrantedLoans.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewGrantedLoans.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewGrantedLoans.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewGrantedLoans.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewGrantedLoans.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewGrantedLoans.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewGrantedLoans.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewGrantedLoans.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewGrantedLoans.AppearancePrint.Row.Font = New System.Drawing.Font("B Nazanin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewGrantedLoans.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewGrantedLoans.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colPersonName, Me.colRefundedAmount, Me.colAmount, Me.colDate, Me.colCostId, Me.colDuesId, Me.colDescription, Me.colReturnedAmount})
        Me.grdviewGrantedLoans.GridControl = Me.grdGrantedLoans
        Me.grdviewGrantedLoans.GroupPanelText = "جهت گروه بندی بر اساس ستون مورد نظر را در این قسمت قرار دهید"
        Me.grdviewGrantedLoans.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", Me.colAmount, "")})
        Me.grdviewGrantedLoans.Name = "grdviewGrantedLoans"
        Me.grdviewGrantedLoans.OptionsFind.FindNullPrompt = "متنی را وارد کنید"
        Me.grdviewGrantedLoans.OptionsFind.ShowCloseButton = False
        Me.grdviewGrantedLoans.OptionsPrint.PrintFilterInfo = True
        Me.grdviewGrantedLoans.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewGrantedLoans.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewGrantedLoans.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewGrantedLoans.OptionsView.RowAutoHeight = True
        Me.grdviewGrantedLoans.OptionsView.ShowFooter = True
        Me.grdviewGrantedLoans.OptionsView.ShowGroupPanel = False
        Me.grdviewGrantedLoans.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDate, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colId
        '
        Me.colId.AppearanceCell.Options.UseTextOptions = True
        Me.colId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colId.Caption = "شناسه"
        Me.colId.FieldName = "Id"
        Me.colId.MaxWidth = 60
        Me.colId.Name = "colId"
        Me.colId.OptionsColumn.AllowEdit = False
        Me.colId.OptionsColumn.AllowFocus = False
        Me.colId.OptionsColumn.ReadOnly = True
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        Me.colId.Width = 43
        '
        'colPersonName
        '
        Me.colPersonName.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonName.Caption = "طرف حساب"
        Me.colPersonName.FieldName = "PersonName"
        Me.colPersonName.MinWidth = 50
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.OptionsColumn.AllowEdit = False
        Me.colPersonName.OptionsColumn.AllowFocus = False
        Me.colPersonName.OptionsColumn.ReadOnly = True
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 2
        Me.colPersonName.Width = 245
        '
        'colRefundedAmount
        '
        Me.colRefundedAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colRefundedAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRefundedAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colRefundedAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRefundedAmount.Caption = "مبلغ اصل برداخت شده"
        Me.colRefundedAmount.DisplayFormat.FormatString = "n0"
        Me.colRefundedAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRefundedAmount.FieldName = "RefundedAmount"
        Me.colRefundedAmount.MinWidth = 70
        Me.colRefundedAmount.Name = "colRefundedAmount"
        Me.colRefundedAmount.OptionsColumn.AllowEdit = False
        Me.colRefundedAmount.OptionsColumn.AllowFocus = False
        Me.colRefundedAmount.OptionsColumn.ReadOnly = True
        Me.colRefundedAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RefundedAmount", "{0:N0}")})
        Me.colRefundedAmount.Visible = True
        Me.colRefundedAmount.VisibleIndex = 5
        Me.colRefundedAmount.Width = 176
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
        Me.colAmount.MinWidth = 70
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowFocus = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0:N0}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 3
        Me.colAmount.Width = 156
        '
        'colDate
        '
        Me.colDate.AppearanceCell.Options.UseTextOptions = True
        Me.colDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDate.Caption = "تاریخ"
        Me.colDate.FieldName = "DateString"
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
        Me.colCostId.Caption = "سند عملکرد ها"
        Me.colCostId.FieldName = "SourceCostId"
        Me.colCostId.MaxWidth = 70
        Me.colCostId.MinWidth = 70
        Me.colCostId.Name = "colCostId"
        Me.colCostId.OptionsColumn.AllowEdit = False
        Me.colCostId.OptionsColumn.AllowFocus = False
        Me.colCostId.OptionsColumn.ReadOnly = True
        Me.colCostId.Visible = True
        Me.colCostId.VisibleIndex = 6
        Me.colCostId.Width = 70
        '
        'colDuesId
        '
        Me.colDuesId.AppearanceCell.Options.UseTextOptions = True
        Me.colDuesId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDuesId.Caption = "سند اعتباری"
        Me.colDuesId.FieldName = "DuesCostId"
        Me.colDuesId.MaxWidth = 70
        Me.colDuesId.MinWidth = 70
        Me.colDuesId.Name = "colDuesId"
        Me.colDuesId.OptionsColumn.AllowEdit = False
        Me.colDuesId.OptionsColumn.AllowFocus = False
        Me.colDuesId.OptionsColumn.ReadOnly = True
        Me.colDuesId.Visible = True
        Me.colDuesId.VisibleIndex = 7
        Me.colDuesId.Width = 70
        '
        'colDescription
        '
        Me.colDescription.Caption = "توضیحات"
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.OptionsColumn.AllowFocus = False
        Me.colDescription.OptionsColumn.ReadOnly = True
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 8
        Me.colDescription.Width = 71
        '
        'colReturnedAmount
        '
        Me.colReturnedAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colReturnedAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colReturnedAmount.Caption = "تسویه شده"
        Me.colReturnedAmount.DisplayFormat.FormatString = "n0"
        Me.colReturnedAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colReturnedAmount.FieldName = "ReturnedAmount"
        Me.colReturnedAmount.MinWidth = 70
        Me.colReturnedAmount.Name = "colReturnedAmount"
        Me.colReturnedAmount.OptionsColumn.AllowEdit = False
        Me.colReturnedAmount.OptionsColumn.AllowFocus = False
        Me.colReturnedAmount.OptionsColumn.ReadOnly = True
        Me.colReturnedAmount.Visible = True
        Me.colReturnedAmount.VisibleIndex = 4
        Me.colReturnedAmount.Width = 132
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
        Me.colExpenseName1.Caption = "شماره ردیف"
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
        Me.colTopGroup1.Caption = "حساب"
        Me.colTopGroup1.FieldName = "TopExpCode"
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
        Me.colExpesneGroup1.Caption = "گروه"
        Me.colExpesneGroup1.FieldName = "SubGroupCode"
        Me.colExpesneGroup1.Name = "colExpesneGroup1"
        Me.colExpesneGroup1.Visible = True
        Me.colExpesneGroup1.VisibleIndex = 1
        '
        'RepositoryItemSearchLookUpEdit2
        '
        Me.RepositoryItemSearchLookUpEdit2.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit2.DisplayMember = "Name"
        Me.RepositoryItemSearchLookUpEdit2.Name = "RepositoryItemSearchLookUpEdit2"
        Me.RepositoryItemSearchLookUpEdit2.ValueMember = "Id"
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
        Me.btnEdit.Location = New System.Drawing.Point(1002, 538)
        Me.btnEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEdit.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(79, 26)
        Me.btnEdit.StyleController = Me.LayoutControl2
        Me.btnEdit.TabIndex = 94
        Me.btnEdit.Text = "ویرایش"
        Me.btnEdit.ToolTip = "ویرایش داده های انتخاب شده"
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Options.UseTextOptions = True
        Me.btnDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(921, 538)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDelete.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(77, 26)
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
        Me.btnPrint.Location = New System.Drawing.Point(836, 538)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(81, 26)
        Me.btnPrint.StyleController = Me.LayoutControl2
        Me.btnPrint.TabIndex = 65
        Me.btnPrint.Text = "چاپ"
        Me.btnPrint.ToolTip = "چاپ اطلاعات"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem10, Me.LayoutControlItem5, Me.LayoutControlItem11, Me.EmptySpaceItem1, Me.LayoutControlItem8, Me.EmptySpaceItem6})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1083, 566)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdGrantedLoans
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 28)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1083, 508)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnDelete
        Me.LayoutControlItem10.Location = New System.Drawing.Point(919, 536)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(81, 30)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnEdit
        Me.LayoutControlItem5.Location = New System.Drawing.Point(1000, 536)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(83, 30)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnPrint
        Me.LayoutControlItem11.Location = New System.Drawing.Point(834, 536)
        Me.LayoutControlItem11.MinSize = New System.Drawing.Size(83, 26)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(85, 30)
        Me.LayoutControlItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 536)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(834, 30)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.tsShowOnlyNotRefunded
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(300, 28)
        Me.LayoutControlItem8.Text = "فقط بن وام های پرداخت نشده "
        Me.LayoutControlItem8.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(180, 13)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(300, 0)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(783, 28)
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
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciClose, Me.EmptySpaceItem2, Me.LayoutControlItem9})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1109, 661)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lciClose
        '
        Me.lciClose.Control = Me.btnClose
        Me.lciClose.CustomizationFormText = "بستن"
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
        Me.DataSet.DataSetName = "DataSet"
        Me.DataSet.Tables.AddRange(New System.Data.DataTable() {Me.DataTable2})
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn1, Me.DataColumn2})
        Me.DataTable2.TableName = "DetailedIncomeCost"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "Id"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "PayDuesCostId"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "ExpenseId"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "ExpenseName"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "ExpesneGroupCode"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "AOAmount"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "DebitAmount"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "CreditAmount"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "AccountAmount"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Description"
        Me.DataColumn1.DataType = GetType(Object)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "RowNumber"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Excel File|*.xls"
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
        Me.lblMessage.Appearance.Font = New System.Drawing.Font("B Nazanin", 12.0!)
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
        Me.lblMessage.Text = "تغییرات با موفقیت ذخیره شد"
        '
        'optGrantedLoan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1109, 661)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "optGrantedLoan"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ثبت و مدیریت وام های اعطا شده"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage1.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.CalcEditReturnedAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditKarmozd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEditCheques.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgPayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSrcAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKarmozd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTransfer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTransferDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSrcComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage2.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tsShowOnlyNotRefunded.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdGrantedLoans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewGrantedLoans, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents grdGrantedLoans As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewGrantedLoans As DevExpress.XtraGrid.Views.Grid.GridView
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
    Friend WithEvents SearchLookUpEditCheques As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents lciCheques As DevExpress.XtraLayout.LayoutControlItem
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
    Friend WithEvents CalcEditKarmozd As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lciKarmozd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents CalcEditReturnedAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colReturnedAmount As DevExpress.XtraGrid.Columns.GridColumn
End Class
