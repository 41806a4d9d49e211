<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optCheckBooks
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
        Dim CompareAgainstControlValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.CompareAgainstControlValidationRule = New DevExpress.XtraEditors.DXErrorProvider.CompareAgainstControlValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optCheckBooks))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.SpinEditStartNumber = New DevExpress.XtraEditors.SpinEdit()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.CalcEditKarmozd = New DevExpress.XtraEditors.CalcEdit()
        Me.SpinEditEndNumber = New DevExpress.XtraEditors.SpinEdit()
        Me.btnInsert = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerIssueDate = New PersianDatePicker.PersianDatePicker()
        Me.cmbAccount = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.txtTitle = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcgSrcAccount = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciSrcAccount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTitle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTransferDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTransfer = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciKarmozd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnPrintRelatedCheques = New DevExpress.XtraEditors.SimpleButton()
        Me.grdIssuedCheques = New DevExpress.XtraGrid.GridControl()
        Me.grdViewIssuedCheques = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxAccounts2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colChequeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colVosoolDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReturnBackDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemSearchLookUpEditCheckBooks = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.grdCheckBooks = New DevExpress.XtraGrid.GridControl()
        Me.GridViewCheckBooks = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxAccounts = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colStartNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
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
        CType(Me.SpinEditStartNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.CalcEditKarmozd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEditEndNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgSrcAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciSrcAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTransferDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTransfer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciKarmozd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPage1.SuspendLayout()
        Me.TabNavigationPage2.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.grdIssuedCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewIssuedCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxAccounts2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditCheckBooks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCheckBooks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewCheckBooks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'SpinEditStartNumber
        '
        Me.SpinEditStartNumber.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditStartNumber.Location = New System.Drawing.Point(334, 116)
        Me.SpinEditStartNumber.Name = "SpinEditStartNumber"
        Me.SpinEditStartNumber.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditStartNumber.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.SpinEditStartNumber.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEditStartNumber.Properties.IsFloatValue = False
        Me.SpinEditStartNumber.Properties.Mask.EditMask = "n0"
        Me.SpinEditStartNumber.Properties.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.SpinEditStartNumber.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditStartNumber.Size = New System.Drawing.Size(279, 20)
        Me.SpinEditStartNumber.StyleController = Me.LayoutControl3
        Me.SpinEditStartNumber.TabIndex = 58
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.CalcEditKarmozd)
        Me.LayoutControl3.Controls.Add(Me.SpinEditEndNumber)
        Me.LayoutControl3.Controls.Add(Me.SpinEditStartNumber)
        Me.LayoutControl3.Controls.Add(Me.btnInsert)
        Me.LayoutControl3.Controls.Add(Me.PersianDatePickerIssueDate)
        Me.LayoutControl3.Controls.Add(Me.cmbAccount)
        Me.LayoutControl3.Controls.Add(Me.txtTitle)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControl3.Size = New System.Drawing.Size(997, 466)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'CalcEditKarmozd
        '
        Me.CalcEditKarmozd.Location = New System.Drawing.Point(334, 206)
        Me.CalcEditKarmozd.Name = "CalcEditKarmozd"
        Me.CalcEditKarmozd.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditKarmozd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditKarmozd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditKarmozd.Properties.Mask.EditMask = "#,#0"
        Me.CalcEditKarmozd.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditKarmozd.Properties.MaxLength = 10
        Me.CalcEditKarmozd.Size = New System.Drawing.Size(279, 20)
        Me.CalcEditKarmozd.StyleController = Me.LayoutControl3
        Me.CalcEditKarmozd.TabIndex = 100
        '
        'SpinEditEndNumber
        '
        Me.SpinEditEndNumber.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditEndNumber.Location = New System.Drawing.Point(334, 140)
        Me.SpinEditEndNumber.Name = "SpinEditEndNumber"
        Me.SpinEditEndNumber.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinEditEndNumber.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.SpinEditEndNumber.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinEditEndNumber.Properties.IsFloatValue = False
        Me.SpinEditEndNumber.Properties.Mask.EditMask = "n0"
        Me.SpinEditEndNumber.Properties.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.SpinEditEndNumber.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditEndNumber.Size = New System.Drawing.Size(279, 20)
        Me.SpinEditEndNumber.StyleController = Me.LayoutControl3
        Me.SpinEditEndNumber.TabIndex = 59
        CompareAgainstControlValidationRule1.CompareControlOperator = DevExpress.XtraEditors.DXErrorProvider.CompareControlOperator.GreaterOrEqual
        CompareAgainstControlValidationRule1.Control = Me.SpinEditStartNumber
        CompareAgainstControlValidationRule1.ErrorText = "عددی را وارد کنید که بزرگتر یا مساوی شماره اول باشد"
        Me.DxValidationProvider1.SetValidationRule(Me.SpinEditEndNumber, CompareAgainstControlValidationRule1)
        '
        'btnInsert
        '
        Me.btnInsert.Image = CType(resources.GetObject("btnInsert.Image"), System.Drawing.Image)
        Me.btnInsert.Location = New System.Drawing.Point(322, 242)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(354, 38)
        Me.btnInsert.StyleController = Me.LayoutControl3
        Me.btnInsert.TabIndex = 10
        Me.btnInsert.Text = "ثبت"
        '
        'PersianDatePickerIssueDate
        '
        Me.PersianDatePickerIssueDate.EnterMoveNextControl = False
        Me.PersianDatePickerIssueDate.LoadEmpty = False
        Me.PersianDatePickerIssueDate.Location = New System.Drawing.Point(334, 82)
        Me.PersianDatePickerIssueDate.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePickerIssueDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerIssueDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerIssueDate.Name = "PersianDatePickerIssueDate"
        Me.PersianDatePickerIssueDate.ReadOnly = False
        Me.PersianDatePickerIssueDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerIssueDate.Serial = "113"
        Me.PersianDatePickerIssueDate.Size = New System.Drawing.Size(279, 30)
        Me.PersianDatePickerIssueDate.TabIndex = 57
        '
        'cmbAccount
        '
        Me.cmbAccount.Location = New System.Drawing.Point(334, 34)
        Me.cmbAccount.Name = "cmbAccount"
        Me.cmbAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccount.Properties.Sorted = True
        Me.cmbAccount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccount.Size = New System.Drawing.Size(279, 20)
        Me.cmbAccount.StyleController = Me.LayoutControl3
        Me.cmbAccount.TabIndex = 2
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "این مقدار نباید خالی باشد"
        Me.DxValidationProvider1.SetValidationRule(Me.cmbAccount, ConditionValidationRule1)
        '
        'txtTitle
        '
        Me.txtTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitle.Location = New System.Drawing.Point(334, 58)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(279, 20)
        Me.txtTitle.StyleController = Me.LayoutControl3
        Me.txtTitle.TabIndex = 9
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcgSrcAccount, Me.lciTransfer, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.LayoutControlGroup4})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "Root"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(997, 466)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'lcgSrcAccount
        '
        Me.lcgSrcAccount.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciSrcAccount, Me.lciTitle, Me.lciTransferDate, Me.LayoutControlItem3, Me.LayoutControlItem4})
        Me.lcgSrcAccount.Location = New System.Drawing.Point(318, 0)
        Me.lcgSrcAccount.Name = "lcgSrcAccount"
        Me.lcgSrcAccount.Size = New System.Drawing.Size(358, 172)
        Me.lcgSrcAccount.Text = "اطلاعات چک"
        '
        'lciSrcAccount
        '
        Me.lciSrcAccount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciSrcAccount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciSrcAccount.Control = Me.cmbAccount
        Me.lciSrcAccount.Location = New System.Drawing.Point(0, 0)
        Me.lciSrcAccount.Name = "lciSrcAccount"
        Me.lciSrcAccount.Size = New System.Drawing.Size(334, 24)
        Me.lciSrcAccount.Text = "بانک"
        Me.lciSrcAccount.TextSize = New System.Drawing.Size(48, 13)
        '
        'lciTitle
        '
        Me.lciTitle.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciTitle.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciTitle.Control = Me.txtTitle
        Me.lciTitle.Location = New System.Drawing.Point(0, 24)
        Me.lciTitle.Name = "lciTitle"
        Me.lciTitle.Size = New System.Drawing.Size(334, 24)
        Me.lciTitle.Text = "عنوان"
        Me.lciTitle.TextSize = New System.Drawing.Size(48, 13)
        '
        'lciTransferDate
        '
        Me.lciTransferDate.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciTransferDate.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciTransferDate.Control = Me.PersianDatePickerIssueDate
        Me.lciTransferDate.Location = New System.Drawing.Point(0, 48)
        Me.lciTransferDate.Name = "lciTransferDate"
        Me.lciTransferDate.Size = New System.Drawing.Size(334, 34)
        Me.lciTransferDate.Text = "تاریخ صدور"
        Me.lciTransferDate.TextSize = New System.Drawing.Size(48, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.SpinEditStartNumber
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 82)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(334, 24)
        Me.LayoutControlItem3.Text = "شماره اول"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(48, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.SpinEditEndNumber
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 106)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(334, 24)
        Me.LayoutControlItem4.Text = "شماره آخر"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(48, 13)
        '
        'lciTransfer
        '
        Me.lciTransfer.Control = Me.btnInsert
        Me.lciTransfer.Location = New System.Drawing.Point(318, 238)
        Me.lciTransfer.Name = "lciTransfer"
        Me.lciTransfer.Size = New System.Drawing.Size(358, 224)
        Me.lciTransfer.TextSize = New System.Drawing.Size(0, 0)
        Me.lciTransfer.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(676, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(317, 462)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(318, 462)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciKarmozd})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(318, 172)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(358, 66)
        Me.LayoutControlGroup4.Text = "کارمزد"
        '
        'lciKarmozd
        '
        Me.lciKarmozd.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciKarmozd.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciKarmozd.Control = Me.CalcEditKarmozd
        Me.lciKarmozd.Location = New System.Drawing.Point(0, 0)
        Me.lciKarmozd.Name = "lciKarmozd"
        Me.lciKarmozd.Size = New System.Drawing.Size(334, 24)
        Me.lciKarmozd.Text = "کارمزد"
        Me.lciKarmozd.TextSize = New System.Drawing.Size(48, 13)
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
        Me.LayoutControl1.Size = New System.Drawing.Size(1023, 561)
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
        Me.TabPane1.RegularSize = New System.Drawing.Size(1015, 511)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage2
        Me.TabPane1.Size = New System.Drawing.Size(1015, 511)
        Me.TabPane1.TabIndex = 97
        Me.TabPane1.Text = "TabPane1"
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.Caption = "تعریف چک جدید"
        Me.TabNavigationPage1.Controls.Add(Me.LayoutControl3)
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(997, 466)
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "لیست چک ها"
        Me.TabNavigationPage2.Controls.Add(Me.LayoutControl2)
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(997, 466)
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.btnPrintRelatedCheques)
        Me.LayoutControl2.Controls.Add(Me.grdIssuedCheques)
        Me.LayoutControl2.Controls.Add(Me.btnSaveChanges)
        Me.LayoutControl2.Controls.Add(Me.grdCheckBooks)
        Me.LayoutControl2.Controls.Add(Me.btnPrint)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(997, 466)
        Me.LayoutControl2.TabIndex = 4
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'btnPrintRelatedCheques
        '
        Me.btnPrintRelatedCheques.Appearance.Options.UseTextOptions = True
        Me.btnPrintRelatedCheques.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrintRelatedCheques.Image = CType(resources.GetObject("btnPrintRelatedCheques.Image"), System.Drawing.Image)
        Me.btnPrintRelatedCheques.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnPrintRelatedCheques.Location = New System.Drawing.Point(897, 423)
        Me.btnPrintRelatedCheques.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrintRelatedCheques.Name = "btnPrintRelatedCheques"
        Me.btnPrintRelatedCheques.Size = New System.Drawing.Size(95, 38)
        Me.btnPrintRelatedCheques.StyleController = Me.LayoutControl2
        Me.btnPrintRelatedCheques.TabIndex = 94
        Me.btnPrintRelatedCheques.Text = "چاپ لیست"
        Me.btnPrintRelatedCheques.ToolTip = "گزارش چاپی لیست"
        '
        'grdIssuedCheques
        '
        Me.grdIssuedCheques.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Append.Hint = "افزودن"
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.CancelEdit.Hint = "لغو ویرایش"
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Edit.Hint = "ویرایش"
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.EndEdit.Hint = "اعمال تغییرات"
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.First.Hint = "رکورد اول"
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Last.Hint = "رکورد آخر"
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Next.Hint = "رکورد بعد"
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.NextPage.Hint = "چند رکورد بعد"
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Prev.Hint = "رکورد قبل"
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.PrevPage.Hint = "چند رکورد قبل"
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdIssuedCheques.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdIssuedCheques.EmbeddedNavigator.TextStringFormat = "{0} از {1}"
        Me.grdIssuedCheques.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdIssuedCheques.Location = New System.Drawing.Point(5, 252)
        Me.grdIssuedCheques.MainView = Me.grdViewIssuedCheques
        Me.grdIssuedCheques.Name = "grdIssuedCheques"
        Me.grdIssuedCheques.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxAccounts2, Me.RepositoryItemTextEdit2, Me.RepositoryItemMemoEdit2, Me.RepositoryItemTextEdit3, Me.RepositoryItemSearchLookUpEditCheckBooks})
        Me.grdIssuedCheques.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdIssuedCheques.Size = New System.Drawing.Size(987, 167)
        Me.grdIssuedCheques.TabIndex = 94
        Me.grdIssuedCheques.UseEmbeddedNavigator = True
        Me.grdIssuedCheques.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewIssuedCheques})
        '
        'grdViewIssuedCheques
        '
        Me.grdViewIssuedCheques.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdViewIssuedCheques.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewIssuedCheques.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.grdViewIssuedCheques.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewIssuedCheques.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.grdViewIssuedCheques.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdViewIssuedCheques.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdViewIssuedCheques.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewIssuedCheques.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdViewIssuedCheques.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewIssuedCheques.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdViewIssuedCheques.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdViewIssuedCheques.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdViewIssuedCheques.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdViewIssuedCheques.AppearancePrint.Row.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdViewIssuedCheques.AppearancePrint.Row.Options.UseFont = True
        Me.grdViewIssuedCheques.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdViewIssuedCheques.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdViewIssuedCheques.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNumber, Me.GridColumn1, Me.colChequeDate, Me.colAmount, Me.colVosoolDate, Me.colReturnBackDate, Me.GridColumn2, Me.colComment})
        Me.grdViewIssuedCheques.GridControl = Me.grdIssuedCheques
        Me.grdViewIssuedCheques.GroupPanelText = "جهت گروه بندی بر اساس ستون های زیر، ستون های مورد نظر را بکشید و در اینجا رها کنید"
        Me.grdViewIssuedCheques.Name = "grdViewIssuedCheques"
        Me.grdViewIssuedCheques.OptionsFind.FindNullPrompt = "مقدار را وارد کنید ..."
        Me.grdViewIssuedCheques.OptionsFind.ShowCloseButton = False
        Me.grdViewIssuedCheques.OptionsPrint.PrintFilterInfo = True
        Me.grdViewIssuedCheques.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdViewIssuedCheques.OptionsSelection.MultiSelect = True
        Me.grdViewIssuedCheques.OptionsView.EnableAppearanceEvenRow = True
        Me.grdViewIssuedCheques.OptionsView.EnableAppearanceOddRow = True
        Me.grdViewIssuedCheques.OptionsView.RowAutoHeight = True
        Me.grdViewIssuedCheques.OptionsView.ShowFooter = True
        Me.grdViewIssuedCheques.OptionsView.ShowGroupPanel = False
        Me.grdViewIssuedCheques.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn2, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colNumber, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colNumber
        '
        Me.colNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colNumber.Caption = "شماره"
        Me.colNumber.FieldName = "Number"
        Me.colNumber.MaxWidth = 120
        Me.colNumber.MinWidth = 70
        Me.colNumber.Name = "colNumber"
        Me.colNumber.OptionsColumn.AllowEdit = False
        Me.colNumber.OptionsColumn.AllowFocus = False
        Me.colNumber.Visible = True
        Me.colNumber.VisibleIndex = 0
        Me.colNumber.Width = 86
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn1.Caption = "بانک"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemImageComboBoxAccounts2
        Me.GridColumn1.FieldName = "ChequeBookRef"
        Me.GridColumn1.MaxWidth = 200
        Me.GridColumn1.MinWidth = 150
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Width = 150
        '
        'RepositoryItemImageComboBoxAccounts2
        '
        Me.RepositoryItemImageComboBoxAccounts2.AutoHeight = False
        Me.RepositoryItemImageComboBoxAccounts2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxAccounts2.Name = "RepositoryItemImageComboBoxAccounts2"
        '
        'colChequeDate
        '
        Me.colChequeDate.AppearanceCell.Options.UseTextOptions = True
        Me.colChequeDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colChequeDate.Caption = "تاریخ صدور"
        Me.colChequeDate.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colChequeDate.FieldName = "IssueDate"
        Me.colChequeDate.MaxWidth = 80
        Me.colChequeDate.MinWidth = 91
        Me.colChequeDate.Name = "colChequeDate"
        Me.colChequeDate.OptionsColumn.AllowEdit = False
        Me.colChequeDate.OptionsColumn.AllowFocus = False
        Me.colChequeDate.Visible = True
        Me.colChequeDate.VisibleIndex = 1
        Me.colChequeDate.Width = 91
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "AAd, dd AA yyyy"
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colAmount.Caption = "مقدار"
        Me.colAmount.ColumnEdit = Me.RepositoryItemTextEdit3
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.MaxWidth = 150
        Me.colAmount.MinWidth = 100
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowFocus = False
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "جمع: {0:n0}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 2
        Me.colAmount.Width = 131
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Mask.EditMask = "#,#0"
        Me.RepositoryItemTextEdit3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit3.Mask.UseMaskAsDisplayFormat = True
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'colVosoolDate
        '
        Me.colVosoolDate.AppearanceCell.Options.UseTextOptions = True
        Me.colVosoolDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVosoolDate.Caption = "تاریخ وصول"
        Me.colVosoolDate.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colVosoolDate.FieldName = "VosoolDate"
        Me.colVosoolDate.MaxWidth = 84
        Me.colVosoolDate.MinWidth = 84
        Me.colVosoolDate.Name = "colVosoolDate"
        Me.colVosoolDate.OptionsColumn.AllowEdit = False
        Me.colVosoolDate.OptionsColumn.AllowFocus = False
        Me.colVosoolDate.Visible = True
        Me.colVosoolDate.VisibleIndex = 3
        Me.colVosoolDate.Width = 84
        '
        'colReturnBackDate
        '
        Me.colReturnBackDate.AppearanceCell.Options.UseTextOptions = True
        Me.colReturnBackDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colReturnBackDate.Caption = "تاریخ برگشت"
        Me.colReturnBackDate.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colReturnBackDate.FieldName = "ReturnBackDate"
        Me.colReturnBackDate.MaxWidth = 84
        Me.colReturnBackDate.MinWidth = 84
        Me.colReturnBackDate.Name = "colReturnBackDate"
        Me.colReturnBackDate.OptionsColumn.AllowEdit = False
        Me.colReturnBackDate.OptionsColumn.AllowFocus = False
        Me.colReturnBackDate.Visible = True
        Me.colReturnBackDate.VisibleIndex = 4
        Me.colReturnBackDate.Width = 84
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "Id"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'colComment
        '
        Me.colComment.Caption = "توضیحات"
        Me.colComment.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.colComment.FieldName = "Comment"
        Me.colComment.Name = "colComment"
        Me.colComment.OptionsColumn.AllowEdit = False
        Me.colComment.OptionsColumn.AllowFocus = False
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 5
        Me.colComment.Width = 150
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'RepositoryItemSearchLookUpEditCheckBooks
        '
        Me.RepositoryItemSearchLookUpEditCheckBooks.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditCheckBooks.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditCheckBooks.DisplayMember = "Title"
        Me.RepositoryItemSearchLookUpEditCheckBooks.Name = "RepositoryItemSearchLookUpEditCheckBooks"
        Me.RepositoryItemSearchLookUpEditCheckBooks.NullText = ""
        Me.RepositoryItemSearchLookUpEditCheckBooks.ValueMember = "Id"
        Me.RepositoryItemSearchLookUpEditCheckBooks.View = Me.RepositoryItemSearchLookUpEdit2View
        '
        'RepositoryItemSearchLookUpEdit2View
        '
        Me.RepositoryItemSearchLookUpEdit2View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.RepositoryItemSearchLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit2View.Name = "RepositoryItemSearchLookUpEdit2View"
        Me.RepositoryItemSearchLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit2View.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "GridColumn1"
        Me.GridColumn3.FieldName = "Id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "بانک"
        Me.GridColumn4.FieldName = "ChequeBookRef"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "عنوان"
        Me.GridColumn5.FieldName = "Title"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "تاریخ صدور"
        Me.GridColumn6.FieldName = "IssueDate"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn7.Caption = "شماره اول"
        Me.GridColumn7.FieldName = "StartNumber"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn8.Caption = "شماره آخر"
        Me.GridColumn8.FieldName = "EndNumber"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 4
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Appearance.Options.UseTextOptions = True
        Me.btnSaveChanges.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnSaveChanges.Location = New System.Drawing.Point(897, 189)
        Me.btnSaveChanges.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(98, 38)
        Me.btnSaveChanges.StyleController = Me.LayoutControl2
        Me.btnSaveChanges.TabIndex = 94
        Me.btnSaveChanges.Text = "ثبت تغییرات"
        '
        'grdCheckBooks
        '
        Me.grdCheckBooks.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdCheckBooks.EmbeddedNavigator.TextStringFormat = "{0} از {1}"
        Me.grdCheckBooks.Font = New System.Drawing.Font("B Yekan", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdCheckBooks.Location = New System.Drawing.Point(2, 2)
        Me.grdCheckBooks.MainView = Me.GridViewCheckBooks
        Me.grdCheckBooks.Name = "grdCheckBooks"
        Me.grdCheckBooks.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxAccounts, Me.RepositoryItemTextEdit1, Me.RepositoryItemSpinEdit1})
        Me.grdCheckBooks.Size = New System.Drawing.Size(993, 183)
        Me.grdCheckBooks.TabIndex = 3
        Me.grdCheckBooks.UseEmbeddedNavigator = True
        Me.grdCheckBooks.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewCheckBooks})
        '
        'GridViewCheckBooks
        '
        Me.GridViewCheckBooks.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.GridViewCheckBooks.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewCheckBooks.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Yekan", 9.75!)
        Me.GridViewCheckBooks.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridViewCheckBooks.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridViewCheckBooks.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewCheckBooks.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridViewCheckBooks.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewCheckBooks.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridViewCheckBooks.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewCheckBooks.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridViewCheckBooks.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridViewCheckBooks.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridViewCheckBooks.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridViewCheckBooks.AppearancePrint.Row.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GridViewCheckBooks.AppearancePrint.Row.Options.UseFont = True
        Me.GridViewCheckBooks.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colEndNumber, Me.colAccountID, Me.colStartNumber, Me.colIssueDate, Me.colTitle})
        Me.GridViewCheckBooks.GridControl = Me.grdCheckBooks
        Me.GridViewCheckBooks.GroupPanelText = "جهت گروه بندی بر اساس ستون های زیر، ستون های مورد نظر را بکشید و در اینجا رها کنی" & _
            "د"
        Me.GridViewCheckBooks.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "گروه: {0}", Me.colIssueDate, "")})
        Me.GridViewCheckBooks.Name = "GridViewCheckBooks"
        Me.GridViewCheckBooks.OptionsFind.FindNullPrompt = "مقدار را وارد کنید ..."
        Me.GridViewCheckBooks.OptionsFind.ShowCloseButton = False
        Me.GridViewCheckBooks.OptionsPrint.PrintFilterInfo = True
        Me.GridViewCheckBooks.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewCheckBooks.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewCheckBooks.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewCheckBooks.OptionsView.RowAutoHeight = True
        Me.GridViewCheckBooks.OptionsView.ShowGroupPanel = False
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
        Me.colId.Width = 50
        '
        'colEndNumber
        '
        Me.colEndNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colEndNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colEndNumber.AppearanceHeader.Options.UseTextOptions = True
        Me.colEndNumber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEndNumber.Caption = "شماره آخر"
        Me.colEndNumber.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colEndNumber.FieldName = "EndNumber"
        Me.colEndNumber.MinWidth = 70
        Me.colEndNumber.Name = "colEndNumber"
        Me.colEndNumber.Visible = True
        Me.colEndNumber.VisibleIndex = 5
        Me.colEndNumber.Width = 70
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.IsFloatValue = False
        Me.RepositoryItemSpinEdit1.Mask.EditMask = "n0"
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'colAccountID
        '
        Me.colAccountID.AppearanceHeader.Options.UseTextOptions = True
        Me.colAccountID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAccountID.Caption = "بانک"
        Me.colAccountID.ColumnEdit = Me.RepositoryItemImageComboBoxAccounts
        Me.colAccountID.FieldName = "ChequeBookRef"
        Me.colAccountID.MinWidth = 50
        Me.colAccountID.Name = "colAccountID"
        Me.colAccountID.OptionsColumn.AllowEdit = False
        Me.colAccountID.OptionsColumn.AllowFocus = False
        Me.colAccountID.OptionsColumn.ReadOnly = True
        Me.colAccountID.Visible = True
        Me.colAccountID.VisibleIndex = 1
        Me.colAccountID.Width = 134
        '
        'RepositoryItemImageComboBoxAccounts
        '
        Me.RepositoryItemImageComboBoxAccounts.AutoHeight = False
        Me.RepositoryItemImageComboBoxAccounts.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxAccounts.Name = "RepositoryItemImageComboBoxAccounts"
        '
        'colStartNumber
        '
        Me.colStartNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colStartNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colStartNumber.AppearanceHeader.Options.UseTextOptions = True
        Me.colStartNumber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStartNumber.Caption = "شماره اول"
        Me.colStartNumber.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colStartNumber.FieldName = "StartNumber"
        Me.colStartNumber.MinWidth = 70
        Me.colStartNumber.Name = "colStartNumber"
        Me.colStartNumber.Visible = True
        Me.colStartNumber.VisibleIndex = 4
        Me.colStartNumber.Width = 70
        '
        'colIssueDate
        '
        Me.colIssueDate.AppearanceCell.Options.UseTextOptions = True
        Me.colIssueDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colIssueDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colIssueDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIssueDate.Caption = "تاریخ صدور"
        Me.colIssueDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colIssueDate.FieldName = "IssueDate"
        Me.colIssueDate.MaxWidth = 84
        Me.colIssueDate.MinWidth = 84
        Me.colIssueDate.Name = "colIssueDate"
        Me.colIssueDate.Visible = True
        Me.colIssueDate.VisibleIndex = 3
        Me.colIssueDate.Width = 84
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "\d{4}/\d{2}/\d{2}"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colTitle
        '
        Me.colTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.colTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTitle.Caption = "عنوان"
        Me.colTitle.FieldName = "Title"
        Me.colTitle.MaxWidth = 300
        Me.colTitle.MinWidth = 150
        Me.colTitle.Name = "colTitle"
        Me.colTitle.Visible = True
        Me.colTitle.VisibleIndex = 2
        Me.colTitle.Width = 150
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnPrint.Location = New System.Drawing.Point(798, 189)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(2)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(95, 38)
        Me.btnPrint.StyleController = Me.LayoutControl2
        Me.btnPrint.TabIndex = 65
        Me.btnPrint.Text = "چاپ لیست"
        Me.btnPrint.ToolTip = "گزارش چاپی لیست"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem11, Me.EmptySpaceItem1, Me.LayoutControlItem2, Me.LayoutControlGroup5})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(997, 466)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdCheckBooks
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(997, 187)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnPrint
        Me.LayoutControlItem11.Location = New System.Drawing.Point(796, 187)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(99, 42)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 187)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(796, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnSaveChanges
        Me.LayoutControlItem2.Location = New System.Drawing.Point(895, 187)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(102, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem6, Me.EmptySpaceItem5})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 229)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(997, 237)
        Me.LayoutControlGroup5.Text = "لیست چک های صادر شده"
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.grdIssuedCheques
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(991, 171)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnPrintRelatedCheques
        Me.LayoutControlItem6.Location = New System.Drawing.Point(892, 171)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(99, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 171)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(892, 42)
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(4, 519)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(140, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "بستن صفحه"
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
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1023, 561)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lciClose
        '
        Me.lciClose.Control = Me.btnClose
        Me.lciClose.CustomizationFormText = "lciClose"
        Me.lciClose.Location = New System.Drawing.Point(0, 515)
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
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(144, 515)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(875, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.TabPane1
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(1019, 515)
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
        Me.DataTable2.TableName = "Categories"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "Id"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "Name"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "ParentId"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "Type"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "IsFinancial"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "Nature"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "ModifyDate"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "Description"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "LastModifyUser"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Logo"
        Me.DataColumn1.DataType = GetType(Object)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "Permissions"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.lblMessage)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(20, 151)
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
        Me.lblMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(312, 40)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "عملیات با موفقیت انجام شد."
        '
        'optCheckBooks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1023, 561)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "optCheckBooks"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مدیریت دسته چک ها"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.SpinEditStartNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.CalcEditKarmozd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEditEndNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgSrcAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciSrcAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTransferDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTransfer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciKarmozd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage1.ResumeLayout(False)
        Me.TabNavigationPage2.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.grdIssuedCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewIssuedCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxAccounts2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditCheckBooks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCheckBooks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewCheckBooks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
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
    Public WithEvents cmbAccount As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PersianDatePickerIssueDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciClose As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents grdCheckBooks As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewCheckBooks As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colEndNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStartNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxAccounts As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lcgSrcAccount As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciSrcAccount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciTitle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciTransferDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciTransfer As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TabNavigationPage2 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SpinEditEndNumber As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEditStartNumber As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditKarmozd As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciKarmozd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents txtTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents grdIssuedCheques As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdViewIssuedCheques As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxAccounts2 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colChequeDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colVosoolDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReturnBackDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemSearchLookUpEditCheckBooks As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit2View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnPrintRelatedCheques As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
End Class
