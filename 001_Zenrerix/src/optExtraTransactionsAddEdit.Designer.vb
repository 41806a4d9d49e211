<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optExtraTransactionsAddEdit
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
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PersianDatePickerChequeDate = New PersianDatePicker.PersianDatePicker()
        Me.txtAccountOwner = New DevExpress.XtraEditors.TextEdit()
        Me.txtBranchName = New DevExpress.XtraEditors.TextEdit()
        Me.cmbBankName = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtChequeNo = New DevExpress.XtraEditors.TextEdit()
        Me.slueAccTransfers = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSourceAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.slueRecMoneys = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colChequeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResidNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMoney = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayKind = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rdrgrpMoneySource = New DevExpress.XtraEditors.RadioGroup()
        Me.MemoExEditComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.txtRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.slueIssuedCheques = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenant = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rdrgrpPayKind = New DevExpress.XtraEditors.RadioGroup()
        Me.PersianDatePickerDate = New PersianDatePicker.PersianDatePicker()
        Me.CalcEditValue = New DevExpress.XtraEditors.CalcEdit()
        Me.rdgrpTransactionType = New DevExpress.XtraEditors.RadioGroup()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInsert = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciTransactionType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgRecCheque = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciAccount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPayKind = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRefNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciIssuedCheques = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcgMoneySource = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciRecMoneys = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRecMoneyTip = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAccTransfers = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciMoneySource = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel2 = New DevExpress.Utils.FlyoutPanel()
        Me.lblMojodiAfter = New DevExpress.XtraEditors.LabelControl()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtAccountOwner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBranchName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBankName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChequeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueAccTransfers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueRecMoneys.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpMoneySource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueIssuedCheques.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpTransactionType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTransactionType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgRecCheque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPayKind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciIssuedCheques, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcgMoneySource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRecMoneys, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRecMoneyTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAccTransfers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMoneySource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel2.SuspendLayout()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerChequeDate)
        Me.LayoutControl1.Controls.Add(Me.txtAccountOwner)
        Me.LayoutControl1.Controls.Add(Me.txtBranchName)
        Me.LayoutControl1.Controls.Add(Me.cmbBankName)
        Me.LayoutControl1.Controls.Add(Me.txtChequeNo)
        Me.LayoutControl1.Controls.Add(Me.slueAccTransfers)
        Me.LayoutControl1.Controls.Add(Me.MemoEdit1)
        Me.LayoutControl1.Controls.Add(Me.slueRecMoneys)
        Me.LayoutControl1.Controls.Add(Me.rdrgrpMoneySource)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditComment)
        Me.LayoutControl1.Controls.Add(Me.txtRefNo)
        Me.LayoutControl1.Controls.Add(Me.slueIssuedCheques)
        Me.LayoutControl1.Controls.Add(Me.rdrgrpPayKind)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDate)
        Me.LayoutControl1.Controls.Add(Me.CalcEditValue)
        Me.LayoutControl1.Controls.Add(Me.rdgrpTransactionType)
        Me.LayoutControl1.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl1.Controls.Add(Me.btnCancel)
        Me.LayoutControl1.Controls.Add(Me.btnInsert)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(634, 361)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PersianDatePickerChequeDate
        '
        Me.PersianDatePickerChequeDate.EnterMoveNextControl = False
        Me.PersianDatePickerChequeDate.LoadEmpty = False
        Me.PersianDatePickerChequeDate.Location = New System.Drawing.Point(30, 190)
        Me.PersianDatePickerChequeDate.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePickerChequeDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerChequeDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerChequeDate.Name = "PersianDatePickerChequeDate"
        Me.PersianDatePickerChequeDate.ReadOnly = False
        Me.PersianDatePickerChequeDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerChequeDate.Serial = "1;True;34"
        Me.PersianDatePickerChequeDate.Size = New System.Drawing.Size(144, 30)
        Me.PersianDatePickerChequeDate.TabIndex = 59
        '
        'txtAccountOwner
        '
        Me.txtAccountOwner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAccountOwner.EditValue = ""
        Me.txtAccountOwner.Location = New System.Drawing.Point(225, 190)
        Me.txtAccountOwner.Name = "txtAccountOwner"
        Me.txtAccountOwner.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtAccountOwner.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAccountOwner.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtAccountOwner.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAccountOwner.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtAccountOwner.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAccountOwner.Size = New System.Drawing.Size(297, 20)
        Me.txtAccountOwner.StyleController = Me.LayoutControl1
        Me.txtAccountOwner.TabIndex = 62
        Me.txtAccountOwner.Visible = False
        '
        'txtBranchName
        '
        Me.txtBranchName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBranchName.EditValue = ""
        Me.txtBranchName.Location = New System.Drawing.Point(30, 166)
        Me.txtBranchName.Name = "txtBranchName"
        Me.txtBranchName.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtBranchName.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBranchName.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtBranchName.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBranchName.Properties.MaxLength = 50
        Me.txtBranchName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtBranchName.Size = New System.Drawing.Size(143, 20)
        Me.txtBranchName.StyleController = Me.LayoutControl1
        Me.txtBranchName.TabIndex = 61
        Me.txtBranchName.Visible = False
        '
        'cmbBankName
        '
        Me.cmbBankName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbBankName.Location = New System.Drawing.Point(225, 166)
        Me.cmbBankName.Name = "cmbBankName"
        Me.cmbBankName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBankName.Properties.Items.AddRange(New Object() {"ایران زمین", "اقتصاد نوین", "انصار", "پارسیان", "پاسارگاد", "تجارت", "توسعه", "توسعه صادرات ایران", "حکمت ایرانیان", "خاورمیانه", "دی", "رفاه کارگران", "سامان", "شهر", "صادرات ایران", "صنعت و معدن", "کارآفرین", "کشاورزی", "گردشگری", "مسکن", "ملت", "قوامین", "مهر", "شعبدا", "تعاون", "ملی ایران", "آینده", "پست بانک", "خاور میانه", "سینا", "ثنا"})
        Me.cmbBankName.Properties.Sorted = True
        Me.cmbBankName.Size = New System.Drawing.Size(146, 20)
        Me.cmbBankName.StyleController = Me.LayoutControl1
        Me.cmbBankName.TabIndex = 60
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtChequeNo.EditValue = ""
        Me.txtChequeNo.Location = New System.Drawing.Point(416, 166)
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtChequeNo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtChequeNo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtChequeNo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtChequeNo.Size = New System.Drawing.Size(106, 20)
        Me.txtChequeNo.StyleController = Me.LayoutControl1
        Me.txtChequeNo.TabIndex = 60
        Me.txtChequeNo.Visible = False
        '
        'slueAccTransfers
        '
        Me.slueAccTransfers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.slueAccTransfers.Location = New System.Drawing.Point(30, 357)
        Me.slueAccTransfers.Name = "slueAccTransfers"
        Me.slueAccTransfers.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.slueAccTransfers.Properties.DisplayMember = "ID"
        Me.slueAccTransfers.Properties.NullText = "انتخاب"
        Me.slueAccTransfers.Properties.ShowClearButton = False
        Me.slueAccTransfers.Properties.ValueMember = "ID"
        Me.slueAccTransfers.Properties.View = Me.GridView4
        Me.slueAccTransfers.Size = New System.Drawing.Size(492, 20)
        Me.slueAccTransfers.StyleController = Me.LayoutControl1
        Me.slueAccTransfers.TabIndex = 92
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn6, Me.colSourceAccount, Me.colExpID, Me.colAmount, Me.colDate})
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsFind.AlwaysVisible = True
        Me.GridView4.OptionsFind.FindNullPrompt = "جستجو ..."
        Me.GridView4.OptionsFind.ShowCloseButton = False
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView4.OptionsView.EnableAppearanceOddRow = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.OptionsView.ShowIndicator = False
        Me.GridView4.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colExpID, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "ردیف"
        Me.GridColumn6.FieldName = "ID"
        Me.GridColumn6.MaxWidth = 50
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        Me.GridColumn6.Width = 50
        '
        'colSourceAccount
        '
        Me.colSourceAccount.AppearanceCell.Options.UseTextOptions = True
        Me.colSourceAccount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colSourceAccount.AppearanceHeader.Options.UseTextOptions = True
        Me.colSourceAccount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSourceAccount.Caption = "حساب مبدا"
        Me.colSourceAccount.FieldName = "SourceAccountName"
        Me.colSourceAccount.Name = "colSourceAccount"
        Me.colSourceAccount.Visible = True
        Me.colSourceAccount.VisibleIndex = 1
        '
        'colExpID
        '
        Me.colExpID.AppearanceCell.Options.UseTextOptions = True
        Me.colExpID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colExpID.AppearanceHeader.Options.UseTextOptions = True
        Me.colExpID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExpID.Caption = "شماره روزنامه"
        Me.colExpID.FieldName = "ExpID"
        Me.colExpID.Name = "colExpID"
        Me.colExpID.Visible = True
        Me.colExpID.VisibleIndex = 2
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
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 3
        '
        'colDate
        '
        Me.colDate.Caption = "تاریخ پرداخت"
        Me.colDate.FieldName = "TransDate"
        Me.colDate.Name = "colDate"
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 4
        '
        'MemoEdit1
        '
        Me.MemoEdit1.EditValue = "توجه : انتقال وجه باید از مهلت مقرر در مقررات صندوق بین المللی پول (پنج روز) برح" &
    "ود داشته باشد."
        Me.MemoEdit1.Location = New System.Drawing.Point(30, 308)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.ReadOnly = True
        Me.MemoEdit1.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MemoEdit1.Size = New System.Drawing.Size(492, 45)
        Me.MemoEdit1.StyleController = Me.LayoutControl1
        Me.MemoEdit1.TabIndex = 92
        '
        'slueRecMoneys
        '
        Me.slueRecMoneys.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.slueRecMoneys.Location = New System.Drawing.Point(30, 284)
        Me.slueRecMoneys.Name = "slueRecMoneys"
        Me.slueRecMoneys.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.slueRecMoneys.Properties.DisplayMember = "ResidNo"
        Me.slueRecMoneys.Properties.NullText = "انتخاب"
        Me.slueRecMoneys.Properties.ShowClearButton = False
        Me.slueRecMoneys.Properties.ValueMember = "ID"
        Me.slueRecMoneys.Properties.View = Me.GridView5
        Me.slueRecMoneys.Size = New System.Drawing.Size(492, 20)
        Me.slueRecMoneys.StyleController = Me.LayoutControl1
        Me.slueRecMoneys.TabIndex = 94
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChequeID, Me.colResidNo, Me.colPayer, Me.colMoney, Me.colRecDate, Me.colPayKind, Me.colComment})
        Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsFind.AlwaysVisible = True
        Me.GridView5.OptionsFind.FindNullPrompt = "جستجو ..."
        Me.GridView5.OptionsFind.ShowCloseButton = False
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView5.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView5.OptionsView.EnableAppearanceOddRow = True
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.OptionsView.ShowIndicator = False
        Me.GridView5.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRecDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResidNo, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colChequeID
        '
        Me.colChequeID.FieldName = "ID"
        Me.colChequeID.Name = "colChequeID"
        '
        'colResidNo
        '
        Me.colResidNo.Caption = "شماره رسید"
        Me.colResidNo.FieldName = "ResidNo"
        Me.colResidNo.MinWidth = 50
        Me.colResidNo.Name = "colResidNo"
        Me.colResidNo.Visible = True
        Me.colResidNo.VisibleIndex = 0
        '
        'colPayer
        '
        Me.colPayer.Caption = "پرداخت کننده"
        Me.colPayer.FieldName = "Payer"
        Me.colPayer.MinWidth = 120
        Me.colPayer.Name = "colPayer"
        Me.colPayer.Visible = True
        Me.colPayer.VisibleIndex = 1
        Me.colPayer.Width = 120
        '
        'colMoney
        '
        Me.colMoney.AppearanceCell.Options.UseTextOptions = True
        Me.colMoney.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colMoney.AppearanceHeader.Options.UseTextOptions = True
        Me.colMoney.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMoney.Caption = "مبلغ"
        Me.colMoney.DisplayFormat.FormatString = "n0"
        Me.colMoney.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMoney.FieldName = "Amount"
        Me.colMoney.MinWidth = 90
        Me.colMoney.Name = "colMoney"
        Me.colMoney.Visible = True
        Me.colMoney.VisibleIndex = 2
        Me.colMoney.Width = 90
        '
        'colRecDate
        '
        Me.colRecDate.AppearanceCell.Options.UseTextOptions = True
        Me.colRecDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colRecDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colRecDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRecDate.Caption = "تاریخ وصول"
        Me.colRecDate.FieldName = "ResidDate"
        Me.colRecDate.MaxWidth = 91
        Me.colRecDate.MinWidth = 91
        Me.colRecDate.Name = "colRecDate"
        Me.colRecDate.Visible = True
        Me.colRecDate.VisibleIndex = 3
        Me.colRecDate.Width = 91
        '
        'colPayKind
        '
        Me.colPayKind.Caption = "روش دریافت"
        Me.colPayKind.FieldName = "PayKind"
        Me.colPayKind.MinWidth = 80
        Me.colPayKind.Name = "colPayKind"
        Me.colPayKind.Visible = True
        Me.colPayKind.VisibleIndex = 4
        Me.colPayKind.Width = 80
        '
        'colComment
        '
        Me.colComment.AppearanceCell.Options.UseTextOptions = True
        Me.colComment.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = "توضیحات"
        Me.colComment.FieldName = "Comment"
        Me.colComment.MinWidth = 80
        Me.colComment.Name = "colComment"
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 5
        Me.colComment.Width = 80
        '
        'rdrgrpMoneySource
        '
        Me.rdrgrpMoneySource.EditValue = CType(1, Byte)
        Me.rdrgrpMoneySource.Location = New System.Drawing.Point(30, 255)
        Me.rdrgrpMoneySource.Name = "rdrgrpMoneySource"
        Me.rdrgrpMoneySource.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpMoneySource.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpMoneySource.Properties.Columns = 3
        Me.rdrgrpMoneySource.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "وصول وجه"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "انتقال وجه"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "تعیین نشده")})
        Me.rdrgrpMoneySource.Size = New System.Drawing.Size(492, 25)
        Me.rdrgrpMoneySource.StyleController = Me.LayoutControl1
        Me.rdrgrpMoneySource.TabIndex = 92
        '
        'MemoExEditComment
        '
        Me.MemoExEditComment.Location = New System.Drawing.Point(29, 382)
        Me.MemoExEditComment.Name = "MemoExEditComment"
        Me.MemoExEditComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditComment.Properties.ShowIcon = False
        Me.MemoExEditComment.Size = New System.Drawing.Size(494, 20)
        Me.MemoExEditComment.StyleController = Me.LayoutControl1
        Me.MemoExEditComment.TabIndex = 84
        '
        'txtRefNo
        '
        Me.txtRefNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRefNo.EditValue = ""
        Me.txtRefNo.Location = New System.Drawing.Point(29, 118)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Size = New System.Drawing.Size(494, 20)
        Me.txtRefNo.StyleController = Me.LayoutControl1
        Me.txtRefNo.TabIndex = 60
        Me.txtRefNo.Visible = False
        '
        'slueIssuedCheques
        '
        Me.slueIssuedCheques.Location = New System.Drawing.Point(29, 230)
        Me.slueIssuedCheques.Name = "slueIssuedCheques"
        Me.slueIssuedCheques.Properties.ActionButtonIndex = 1
        Me.slueIssuedCheques.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.OK), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.slueIssuedCheques.Properties.DisplayMember = "ChequeNo"
        Me.slueIssuedCheques.Properties.NullText = "..."
        Me.slueIssuedCheques.Properties.ShowClearButton = False
        Me.slueIssuedCheques.Properties.ValueMember = "ID"
        Me.slueIssuedCheques.Properties.View = Me.GridView1
        Me.slueIssuedCheques.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.slueIssuedCheques.Size = New System.Drawing.Size(494, 20)
        Me.slueIssuedCheques.StyleController = Me.LayoutControl1
        Me.slueIssuedCheques.TabIndex = 83
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.colOwner, Me.colTenant})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "ID"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "شماره چک"
        Me.GridColumn2.FieldName = "ChequeNo"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'colOwner
        '
        Me.colOwner.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwner.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwner.Caption = "صاحب حساب"
        Me.colOwner.FieldName = "Payer"
        Me.colOwner.Name = "colOwner"
        Me.colOwner.Visible = True
        Me.colOwner.VisibleIndex = 1
        '
        'colTenant
        '
        Me.colTenant.AppearanceCell.Options.UseTextOptions = True
        Me.colTenant.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTenant.Caption = "مبلغ صدور"
        Me.colTenant.DisplayFormat.FormatString = "n0"
        Me.colTenant.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTenant.FieldName = "Amount"
        Me.colTenant.Name = "colTenant"
        Me.colTenant.Visible = True
        Me.colTenant.VisibleIndex = 2
        '
        'rdrgrpPayKind
        '
        Me.rdrgrpPayKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdrgrpPayKind.EditValue = CType(1, Byte)
        Me.rdrgrpPayKind.Location = New System.Drawing.Point(29, 83)
        Me.rdrgrpPayKind.Name = "rdrgrpPayKind"
        Me.rdrgrpPayKind.Properties.Appearance.Font = New System.Drawing.Font("B Mitra", 9.75!)
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseFont = True
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpPayKind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpPayKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "نقدی"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "پایانه خرید"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "چک"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "حواله")})
        Me.rdrgrpPayKind.Size = New System.Drawing.Size(494, 31)
        Me.rdrgrpPayKind.StyleController = Me.LayoutControl1
        Me.rdrgrpPayKind.TabIndex = 8
        '
        'PersianDatePickerDate
        '
        Me.PersianDatePickerDate.EnterMoveNextControl = False
        Me.PersianDatePickerDate.LoadEmpty = False
        Me.PersianDatePickerDate.Location = New System.Drawing.Point(29, 47)
        Me.PersianDatePickerDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerDate.Name = "PersianDatePickerDate"
        Me.PersianDatePickerDate.ReadOnly = False
        Me.PersianDatePickerDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDate.Serial = "1;True;34"
        Me.PersianDatePickerDate.Size = New System.Drawing.Size(190, 30)
        Me.PersianDatePickerDate.TabIndex = 3
        '
        'CalcEditValue
        '
        Me.CalcEditValue.Location = New System.Drawing.Point(261, 47)
        Me.CalcEditValue.Name = "CalcEditValue"
        Me.CalcEditValue.Properties.Appearance.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcEditValue.Properties.Appearance.Options.UseFont = True
        Me.CalcEditValue.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditValue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditValue.Properties.DisplayFormat.FormatString = "n0"
        Me.CalcEditValue.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEditValue.Properties.Mask.EditMask = "n0"
        Me.CalcEditValue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditValue.Properties.MaxLength = 12
        Me.CalcEditValue.Size = New System.Drawing.Size(262, 32)
        Me.CalcEditValue.StyleController = Me.LayoutControl1
        Me.CalcEditValue.TabIndex = 2
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule2.ErrorText = "مبلغ باید عددی بزرگتر از صفر باشد."
        ConditionValidationRule2.Value1 = 0.0R
        Me.DxValidationProvider1.SetValidationRule(Me.CalcEditValue, ConditionValidationRule2)
        '
        'rdgrpTransactionType
        '
        Me.rdgrpTransactionType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdgrpTransactionType.EditValue = CType(1, Byte)
        Me.rdgrpTransactionType.Location = New System.Drawing.Point(261, 12)
        Me.rdgrpTransactionType.Name = "rdgrpTransactionType"
        Me.rdgrpTransactionType.Properties.Appearance.Font = New System.Drawing.Font("B Mitra", 9.75!)
        Me.rdgrpTransactionType.Properties.Appearance.Options.UseFont = True
        Me.rdgrpTransactionType.Properties.Appearance.Options.UseTextOptions = True
        Me.rdgrpTransactionType.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdgrpTransactionType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "واریز به حساب"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "برداشت از حساب")})
        Me.rdgrpTransactionType.Size = New System.Drawing.Size(262, 31)
        Me.rdgrpTransactionType.StyleController = Me.LayoutControl1
        Me.rdgrpTransactionType.TabIndex = 85
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Location = New System.Drawing.Point(29, 12)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccounts.Properties.Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(180, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl1
        Me.cmbAccounts.TabIndex = 31
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(29, 416)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(59, 22)
        Me.btnCancel.StyleController = Me.LayoutControl1
        Me.btnCancel.TabIndex = 41
        Me.btnCancel.Text = "انصراف"
        '
        'btnInsert
        '
        Me.btnInsert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnInsert.Location = New System.Drawing.Point(542, 416)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(80, 22)
        Me.btnInsert.StyleController = Me.LayoutControl1
        Me.btnInsert.TabIndex = 8
        Me.btnInsert.Text = "ثبت اطلاعات"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.EmptySpaceItem2, Me.lciTransactionType, Me.LayoutControlItem1, Me.lcgRecCheque, Me.LayoutControlItem5, Me.LayoutControlItem10, Me.EmptySpaceItem1, Me.lciAccount, Me.lciPayKind, Me.LayoutControlItem6, Me.lciRefNo, Me.lciIssuedCheques, Me.lcgMoneySource})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(17, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(617, 450)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnInsert
        Me.LayoutControlItem2.Location = New System.Drawing.Point(513, 404)
        Me.LayoutControlItem2.Name = "LayoutControlItem3"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(63, 404)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(450, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciTransactionType
        '
        Me.lciTransactionType.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciTransactionType.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciTransactionType.Control = Me.rdgrpTransactionType
        Me.lciTransactionType.Location = New System.Drawing.Point(232, 0)
        Me.lciTransactionType.Name = "lciTransactionType"
        Me.lciTransactionType.Size = New System.Drawing.Size(365, 35)
        Me.lciTransactionType.Text = "نوع عملکرد :"
        Me.lciTransactionType.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnCancel
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 404)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(63, 26)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'lcgRecCheque
        '
        Me.lcgRecCheque.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem11, Me.LayoutControlItem12})
        Me.lcgRecCheque.Location = New System.Drawing.Point(0, 130)
        Me.lcgRecCheque.Name = "lcgRecCheque"
        Me.lcgRecCheque.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgRecCheque.Size = New System.Drawing.Size(597, 88)
        Me.lcgRecCheque.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 5, 5)
        Me.lcgRecCheque.Text = "اطلاعات چک بانکی مقصد"
        Me.lcgRecCheque.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem7.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem7.Control = Me.txtChequeNo
        Me.LayoutControlItem7.Location = New System.Drawing.Point(386, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem13"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(209, 24)
        Me.LayoutControlItem7.Text = "شماره چک"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.cmbBankName
        Me.LayoutControlItem8.Location = New System.Drawing.Point(195, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem18"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(191, 24)
        Me.LayoutControlItem8.Text = "نام بانک"
        Me.LayoutControlItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(36, 13)
        Me.LayoutControlItem8.TextToControlDistance = 5
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.txtBranchName
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem14"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(195, 24)
        Me.LayoutControlItem9.Text = "نام شعبه"
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(43, 13)
        Me.LayoutControlItem9.TextToControlDistance = 5
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem11.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem11.Control = Me.txtAccountOwner
        Me.LayoutControlItem11.Location = New System.Drawing.Point(195, 24)
        Me.LayoutControlItem11.Name = "LayoutControlItem16"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(400, 34)
        Me.LayoutControlItem11.Text = "نام صاحب حساب"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.PersianDatePickerChequeDate
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem12.Name = "LayoutControlItem17"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(195, 34)
        Me.LayoutControlItem12.Text = "تاریخ صدور :"
        Me.LayoutControlItem12.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(42, 13)
        Me.LayoutControlItem12.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.CalcEditValue
        Me.LayoutControlItem5.Location = New System.Drawing.Point(232, 35)
        Me.LayoutControlItem5.Name = "LayoutControlItem10"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(365, 36)
        Me.LayoutControlItem5.Text = "مبلغ"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem10.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem10.Control = Me.MemoExEditComment
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 370)
        Me.LayoutControlItem10.Name = "LayoutControlItem7"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(597, 24)
        Me.LayoutControlItem10.Text = "توضیحات"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(96, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 394)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(597, 10)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciAccount
        '
        Me.lciAccount.Control = Me.cmbAccounts
        Me.lciAccount.Location = New System.Drawing.Point(0, 0)
        Me.lciAccount.Name = "lciAccount"
        Me.lciAccount.Size = New System.Drawing.Size(232, 35)
        Me.lciAccount.Text = "انتخاب حساب"
        Me.lciAccount.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciAccount.TextSize = New System.Drawing.Size(43, 13)
        Me.lciAccount.TextToControlDistance = 5
        '
        'lciPayKind
        '
        Me.lciPayKind.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciPayKind.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciPayKind.Control = Me.rdrgrpPayKind
        Me.lciPayKind.Location = New System.Drawing.Point(0, 71)
        Me.lciPayKind.Name = "lciPayKind"
        Me.lciPayKind.Size = New System.Drawing.Size(597, 35)
        Me.lciPayKind.Text = "روش پرداخت:"
        Me.lciPayKind.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.PersianDatePickerDate
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 35)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(232, 36)
        Me.LayoutControlItem6.Text = "تاریخ :"
        Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(33, 13)
        Me.LayoutControlItem6.TextToControlDistance = 5
        '
        'lciRefNo
        '
        Me.lciRefNo.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRefNo.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRefNo.Control = Me.txtRefNo
        Me.lciRefNo.Location = New System.Drawing.Point(0, 106)
        Me.lciRefNo.Name = "lciRefNo"
        Me.lciRefNo.Size = New System.Drawing.Size(597, 24)
        Me.lciRefNo.Text = "شماره ارجاع"
        Me.lciRefNo.TextSize = New System.Drawing.Size(96, 13)
        '
        'lciIssuedCheques
        '
        Me.lciIssuedCheques.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciIssuedCheques.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciIssuedCheques.Control = Me.slueIssuedCheques
        Me.lciIssuedCheques.Enabled = False
        Me.lciIssuedCheques.Location = New System.Drawing.Point(0, 218)
        Me.lciIssuedCheques.Name = "lciIssuedCheques"
        Me.lciIssuedCheques.Size = New System.Drawing.Size(597, 24)
        Me.lciIssuedCheques.Text = "چک صادره"
        Me.lciIssuedCheques.TextSize = New System.Drawing.Size(96, 13)
        Me.lciIssuedCheques.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lcgMoneySource
        '
        Me.lcgMoneySource.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciRecMoneys, Me.lciRecMoneyTip, Me.lciAccTransfers, Me.lciMoneySource})
        Me.lcgMoneySource.Location = New System.Drawing.Point(0, 242)
        Me.lcgMoneySource.Name = "lcgMoneySource"
        Me.lcgMoneySource.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgMoneySource.Size = New System.Drawing.Size(597, 128)
        Me.lcgMoneySource.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcgMoneySource.TextVisible = False
        Me.lcgMoneySource.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciRecMoneys
        '
        Me.lciRecMoneys.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRecMoneys.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRecMoneys.Control = Me.slueRecMoneys
        Me.lciRecMoneys.Location = New System.Drawing.Point(0, 29)
        Me.lciRecMoneys.Name = "lciRecMoneys"
        Me.lciRecMoneys.Size = New System.Drawing.Size(595, 24)
        Me.lciRecMoneys.Text = "وصول وجه"
        Me.lciRecMoneys.TextSize = New System.Drawing.Size(96, 13)
        Me.lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciRecMoneyTip
        '
        Me.lciRecMoneyTip.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRecMoneyTip.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRecMoneyTip.Control = Me.MemoEdit1
        Me.lciRecMoneyTip.Location = New System.Drawing.Point(0, 53)
        Me.lciRecMoneyTip.MaxSize = New System.Drawing.Size(0, 49)
        Me.lciRecMoneyTip.MinSize = New System.Drawing.Size(113, 49)
        Me.lciRecMoneyTip.Name = "lciRecMoneyTip"
        Me.lciRecMoneyTip.Size = New System.Drawing.Size(595, 49)
        Me.lciRecMoneyTip.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciRecMoneyTip.Text = "..."
        Me.lciRecMoneyTip.TextSize = New System.Drawing.Size(96, 13)
        Me.lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciAccTransfers
        '
        Me.lciAccTransfers.Control = Me.slueAccTransfers
        Me.lciAccTransfers.Location = New System.Drawing.Point(0, 102)
        Me.lciAccTransfers.Name = "lciAccTransfers"
        Me.lciAccTransfers.Size = New System.Drawing.Size(595, 24)
        Me.lciAccTransfers.Text = "حساب هایی که برداشت از آنها صورت گرفته :"
        Me.lciAccTransfers.TextSize = New System.Drawing.Size(96, 13)
        Me.lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciMoneySource
        '
        Me.lciMoneySource.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciMoneySource.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciMoneySource.Control = Me.rdrgrpMoneySource
        Me.lciMoneySource.Location = New System.Drawing.Point(0, 0)
        Me.lciMoneySource.Name = "lciMoneySource"
        Me.lciMoneySource.Size = New System.Drawing.Size(595, 29)
        Me.lciMoneySource.Text = "منبع پرداخت:"
        Me.lciMoneySource.TextSize = New System.Drawing.Size(96, 13)
        '
        'FlyoutPanel2
        '
        Me.FlyoutPanel2.Controls.Add(Me.lblMojodiAfter)
        Me.FlyoutPanel2.Location = New System.Drawing.Point(108, 100)
        Me.FlyoutPanel2.Name = "FlyoutPanel2"
        Me.FlyoutPanel2.Options.CloseOnOuterClick = True
        Me.FlyoutPanel2.OptionsBeakPanel.BeakLocation = DevExpress.Utils.BeakPanelBeakLocation.Bottom
        Me.FlyoutPanel2.OwnerControl = Me.cmbAccounts
        Me.FlyoutPanel2.Size = New System.Drawing.Size(348, 39)
        Me.FlyoutPanel2.TabIndex = 90
        '
        'lblMojodiAfter
        '
        Me.lblMojodiAfter.Appearance.Font = New System.Drawing.Font("B Mitra", 12.0!)
        Me.lblMojodiAfter.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMojodiAfter.Appearance.Options.UseFont = True
        Me.lblMojodiAfter.Appearance.Options.UseForeColor = True
        Me.lblMojodiAfter.Appearance.Options.UseTextOptions = True
        Me.lblMojodiAfter.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMojodiAfter.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMojodiAfter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMojodiAfter.Location = New System.Drawing.Point(0, 0)
        Me.lblMojodiAfter.Name = "lblMojodiAfter"
        Me.lblMojodiAfter.Size = New System.Drawing.Size(348, 39)
        Me.lblMojodiAfter.TabIndex = 1
        Me.lblMojodiAfter.Text = "موجودی حساب پس از برداشت : "
        '
        'optExtraTransactionsAddEdit
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(634, 361)
        Me.Controls.Add(Me.FlyoutPanel2)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optExtraTransactionsAddEdit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ثبت تراکنش اضافی"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtAccountOwner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBranchName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBankName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChequeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueAccTransfers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueRecMoneys.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpMoneySource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueIssuedCheques.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpTransactionType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTransactionType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgRecCheque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPayKind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciIssuedCheques, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcgMoneySource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRecMoneys, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRecMoneyTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAccTransfers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMoneySource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel2.ResumeLayout(False)
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnInsert As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents cmbAccounts As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents lciAccount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rdgrpTransactionType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lciTransactionType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditValue As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rdrgrpPayKind As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lciPayKind As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents slueIssuedCheques As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOwner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTenant As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lciIssuedCheques As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtRefNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciRefNo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoExEditComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rdrgrpMoneySource As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lciMoneySource As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents slueRecMoneys As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colChequeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResidNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMoney As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayKind As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lciRecMoneys As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lciRecMoneyTip As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents slueAccTransfers As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSourceAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lciAccTransfers As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtChequeNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbBankName As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtBranchName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtAccountOwner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerChequeDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgRecCheque As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents FlyoutPanel2 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMojodiAfter As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lcgMoneySource As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
End Class
