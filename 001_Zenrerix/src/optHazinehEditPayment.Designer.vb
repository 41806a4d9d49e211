<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optHazinehEditPayment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optHazinehEditPayment))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.slueAccTransfers = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.RepositoryItemImageComboBoxSrcAccount = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSourceAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.slueRecMoneys = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colChequeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResidNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMoney = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayKind = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rdrgrpMoneySource = New DevExpress.XtraEditors.RadioGroup()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoExEditComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.txtRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.rdrgrpPayKind = New DevExpress.XtraEditors.RadioGroup()
        Me.PersianDatePickerPayDate = New PersianDatePicker.PersianDatePicker()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAccounts = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciMoneySource = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRecMoneys = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciAccTransfers = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRecMoneyTip = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueAccTransfers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxSrcAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slueRecMoneys.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpMoneySource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciMoneySource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRecMoneys, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAccTransfers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRecMoneyTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.MemoEdit1)
        Me.LayoutControl1.Controls.Add(Me.slueAccTransfers)
        Me.LayoutControl1.Controls.Add(Me.slueRecMoneys)
        Me.LayoutControl1.Controls.Add(Me.rdrgrpMoneySource)
        Me.LayoutControl1.Controls.Add(Me.btnEdit)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditComment)
        Me.LayoutControl1.Controls.Add(Me.txtRefNo)
        Me.LayoutControl1.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl1.Controls.Add(Me.rdrgrpPayKind)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerPayDate)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(404, 173, 450, 400)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(414, 476)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.EditValue = "این روش پرداخت , بصورت سامانه ای و کاملا متصل به سامانه های بانکی است که امکان ثبت" &
            " و رصد مستمر , مرجوع و اتمام عملیات بانکی در برنامه ب صورت پیشرفته در اختیار کار" &
            "برران می باشد ."
        Me.MemoEdit1.Location = New System.Drawing.Point(12, 333)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.ReadOnly = True
        Me.MemoEdit1.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MemoEdit1.Size = New System.Drawing.Size(291, 65)
        Me.MemoEdit1.StyleController = Me.LayoutControl1
        Me.MemoEdit1.TabIndex = 60
        '
        'slueAccTransfers
        '
        Me.slueAccTransfers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.slueAccTransfers.Location = New System.Drawing.Point(12, 402)
        Me.slueAccTransfers.Name = "slueAccTransfers"
        Me.slueAccTransfers.Properties.ActionButtonIndex = 1
        Me.slueAccTransfers.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.slueAccTransfers.Properties.DisplayMember = "Id"
        Me.slueAccTransfers.Properties.NullText = "جستجو ..."
        Me.slueAccTransfers.Properties.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxSrcAccount})
        Me.slueAccTransfers.Properties.ShowClearButton = False
        Me.slueAccTransfers.Properties.ValueMember = "Id"
        Me.slueAccTransfers.Properties.View = Me.GridView1
        Me.slueAccTransfers.Size = New System.Drawing.Size(291, 20)
        Me.slueAccTransfers.StyleController = Me.LayoutControl1
        Me.slueAccTransfers.TabIndex = 26
        '
        'RepositoryItemImageComboBoxSrcAccount
        '
        Me.RepositoryItemImageComboBoxSrcAccount.AutoHeight = False
        Me.RepositoryItemImageComboBoxSrcAccount.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxSrcAccount.Name = "RepositoryItemImageComboBoxSrcAccount"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colSourceAccount, Me.colAmount, Me.colDate})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = "فرایند تراز ..."
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDate, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colId
        '
        Me.colId.Caption = "شناسه"
        Me.colId.FieldName = "Id"
        Me.colId.MaxWidth = 50
        Me.colId.Name = "colId"
        Me.colId.Visible = True
        Me.colId.VisibleIndex = 0
        Me.colId.Width = 50
        '
        'colSourceAccount
        '
        Me.colSourceAccount.AppearanceCell.Options.UseTextOptions = True
        Me.colSourceAccount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colSourceAccount.AppearanceHeader.Options.UseTextOptions = True
        Me.colSourceAccount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSourceAccount.Caption = "حساب اصلی"
        Me.colSourceAccount.ColumnEdit = Me.RepositoryItemImageComboBoxSrcAccount
        Me.colSourceAccount.FieldName = "SrcAccountName"
        Me.colSourceAccount.Name = "colSourceAccount"
        Me.colSourceAccount.Visible = True
        Me.colSourceAccount.VisibleIndex = 1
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
        Me.colAmount.VisibleIndex = 2
        '
        'colDate
        '
        Me.colDate.Caption = "تاریخ خرج"
        Me.colDate.FieldName = "Date"
        Me.colDate.Name = "colDate"
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 3
        '
        'slueRecMoneys
        '
        Me.slueRecMoneys.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.slueRecMoneys.Location = New System.Drawing.Point(12, 309)
        Me.slueRecMoneys.Name = "slueRecMoneys"
        Me.slueRecMoneys.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.slueRecMoneys.Properties.DisplayMember = "ResidNumber"
        Me.slueRecMoneys.Properties.NullText = "جستجو ..."
        Me.slueRecMoneys.Properties.ShowClearButton = False
        Me.slueRecMoneys.Properties.ValueMember = "Id"
        Me.slueRecMoneys.Properties.View = Me.SearchLookUpEdit1View
        Me.slueRecMoneys.Size = New System.Drawing.Size(291, 20)
        Me.slueRecMoneys.StyleController = Me.LayoutControl1
        Me.slueRecMoneys.TabIndex = 25
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChequeID, Me.colResidNo, Me.colPayer, Me.colMoney, Me.colRecDate, Me.colPayKind, Me.colComment})
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsFind.AlwaysVisible = True
        Me.SearchLookUpEdit1View.OptionsFind.FindNullPrompt = "فرایند تراز ..."
        Me.SearchLookUpEdit1View.OptionsFind.ShowCloseButton = False
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.EnableAppearanceEvenRow = True
        Me.SearchLookUpEdit1View.OptionsView.EnableAppearanceOddRow = True
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.SearchLookUpEdit1View.OptionsView.ShowIndicator = False
        Me.SearchLookUpEdit1View.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRecDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colResidNo, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colChequeID
        '
        Me.colChequeID.FieldName = "Id"
        Me.colChequeID.Name = "colChequeID"
        '
        'colResidNo
        '
        Me.colResidNo.Caption = "شماره پرداخت"
        Me.colResidNo.FieldName = "ResidNumber"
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
        Me.colRecDate.FieldName = "RecvDate"
        Me.colRecDate.MaxWidth = 91
        Me.colRecDate.MinWidth = 91
        Me.colRecDate.Name = "colRecDate"
        Me.colRecDate.Visible = True
        Me.colRecDate.VisibleIndex = 3
        Me.colRecDate.Width = 91
        '
        'colPayKind
        '
        Me.colPayKind.Caption = "نوع پرداخت"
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
        Me.colComment.Caption = "توضیح"
        Me.colComment.FieldName = "Comment"
        Me.colComment.MinWidth = 80
        Me.colComment.Name = "colComment"
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 5
        Me.colComment.Width = 80
        '
        'rdrgrpMoneySource
        '
        Me.rdrgrpMoneySource.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdrgrpMoneySource.EditValue = CType(1, Byte)
        Me.rdrgrpMoneySource.Location = New System.Drawing.Point(12, 224)
        Me.rdrgrpMoneySource.Name = "rdrgrpMoneySource"
        Me.rdrgrpMoneySource.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpMoneySource.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpMoneySource.Properties.Columns = 1
        Me.rdrgrpMoneySource.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "خرج وجهی"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "خرج نقدی از وجوه دریافتی"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "خرج وجهی از وجوه انتقالی")})
        Me.rdrgrpMoneySource.Size = New System.Drawing.Size(291, 81)
        Me.rdrgrpMoneySource.StyleController = Me.LayoutControl1
        Me.rdrgrpMoneySource.TabIndex = 8
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.Location = New System.Drawing.Point(237, 426)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(165, 38)
        Me.btnEdit.StyleController = Me.LayoutControl1
        Me.btnEdit.TabIndex = 11
        Me.btnEdit.Text = "ویرایش اطلاعات"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 426)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(141, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "انصراف"
        '
        'MemoExEditComment
        '
        Me.MemoExEditComment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditComment.Location = New System.Drawing.Point(12, 200)
        Me.MemoExEditComment.Name = "MemoExEditComment"
        Me.MemoExEditComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditComment.Properties.ShowIcon = False
        Me.MemoExEditComment.Size = New System.Drawing.Size(291, 20)
        Me.MemoExEditComment.StyleController = Me.LayoutControl1
        Me.MemoExEditComment.TabIndex = 10
        '
        'txtRefNo
        '
        Me.txtRefNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRefNo.EditValue = ""
        Me.txtRefNo.Location = New System.Drawing.Point(12, 176)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Size = New System.Drawing.Size(291, 20)
        Me.txtRefNo.StyleController = Me.LayoutControl1
        Me.txtRefNo.TabIndex = 59
        Me.txtRefNo.Visible = False
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Location = New System.Drawing.Point(12, 46)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccounts.Properties.Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(291, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl1
        Me.cmbAccounts.TabIndex = 6
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "واردکردن اطلاعات حساب الزامیست"
        Me.DxValidationProvider1.SetValidationRule(Me.cmbAccounts, ConditionValidationRule1)
        '
        'rdrgrpPayKind
        '
        Me.rdrgrpPayKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdrgrpPayKind.Location = New System.Drawing.Point(12, 70)
        Me.rdrgrpPayKind.Name = "rdrgrpPayKind"
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpPayKind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpPayKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "پرداخت نقدی - تحویلی"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "کارت به کارت"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "پرداخت وجهی", False), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "کارت به دستگاه")})
        Me.rdrgrpPayKind.Size = New System.Drawing.Size(291, 102)
        Me.rdrgrpPayKind.StyleController = Me.LayoutControl1
        Me.rdrgrpPayKind.TabIndex = 7
        '
        'PersianDatePickerPayDate
        '
        Me.PersianDatePickerPayDate.EnterMoveNextControl = False
        Me.PersianDatePickerPayDate.LoadEmpty = False
        Me.PersianDatePickerPayDate.Location = New System.Drawing.Point(12, 12)
        Me.PersianDatePickerPayDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerPayDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerPayDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerPayDate.Name = "PersianDatePickerPayDate"
        Me.PersianDatePickerPayDate.ReadOnly = False
        Me.PersianDatePickerPayDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerPayDate.Serial = "<PERSIANDATEPICKER_SERIAL>"
        Me.PersianDatePickerPayDate.Size = New System.Drawing.Size(291, 30)
        Me.PersianDatePickerPayDate.TabIndex = 3
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem3, Me.lciAccounts, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.EmptySpaceItem1, Me.lciMoneySource, Me.lciRecMoneys, Me.lciAccTransfers, Me.lciRecMoneyTip})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(414, 476)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.PersianDatePickerPayDate
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(394, 34)
        Me.LayoutControlItem1.Text = "تاریخ پرداخت"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.rdrgrpPayKind
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 58)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(394, 106)
        Me.LayoutControlItem3.Text = "نوع پرداخت"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(96, 13)
        '
        'lciAccounts
        '
        Me.lciAccounts.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciAccounts.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciAccounts.Control = Me.cmbAccounts
        Me.lciAccounts.Location = New System.Drawing.Point(0, 34)
        Me.lciAccounts.Name = "lciAccounts"
        Me.lciAccounts.Size = New System.Drawing.Size(394, 24)
        Me.lciAccounts.Text = "حساب پرداخت"
        Me.lciAccounts.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.txtRefNo
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 164)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(394, 24)
        Me.LayoutControlItem4.Text = "شماره مرجع"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.MemoExEditComment
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 188)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(394, 24)
        Me.LayoutControlItem5.Text = "توضیح"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(96, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnClose
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 414)
        Me.LayoutControlItem6.Name = "btnCloseLayoutControlItem"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(145, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnEdit
        Me.LayoutControlItem7.Location = New System.Drawing.Point(225, 414)
        Me.LayoutControlItem7.Name = "btnEditLayoutControlItem"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(169, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(145, 414)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(80, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciMoneySource
        '
        Me.lciMoneySource.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciMoneySource.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciMoneySource.Control = Me.rdrgrpMoneySource
        Me.lciMoneySource.Location = New System.Drawing.Point(0, 212)
        Me.lciMoneySource.Name = "lciMoneySource"
        Me.lciMoneySource.Size = New System.Drawing.Size(394, 85)
        Me.lciMoneySource.Text = "منبع تامین وجه"
        Me.lciMoneySource.TextSize = New System.Drawing.Size(96, 13)
        '
        'lciRecMoneys
        '
        Me.lciRecMoneys.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRecMoneys.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRecMoneys.Control = Me.slueRecMoneys
        Me.lciRecMoneys.Location = New System.Drawing.Point(0, 297)
        Me.lciRecMoneys.Name = "lciRecMoneys"
        Me.lciRecMoneys.Size = New System.Drawing.Size(394, 24)
        Me.lciRecMoneys.Text = "انتخاب فیش پرداخت"
        Me.lciRecMoneys.TextSize = New System.Drawing.Size(96, 13)
        Me.lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciAccTransfers
        '
        Me.lciAccTransfers.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciAccTransfers.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciAccTransfers.Control = Me.slueAccTransfers
        Me.lciAccTransfers.Location = New System.Drawing.Point(0, 390)
        Me.lciAccTransfers.Name = "lciAccTransfers"
        Me.lciAccTransfers.Size = New System.Drawing.Size(394, 24)
        Me.lciAccTransfers.Text = "انتخاب انتقالی وجه"
        Me.lciAccTransfers.TextSize = New System.Drawing.Size(96, 13)
        Me.lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciRecMoneyTip
        '
        Me.lciRecMoneyTip.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciRecMoneyTip.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciRecMoneyTip.Control = Me.MemoEdit1
        Me.lciRecMoneyTip.Location = New System.Drawing.Point(0, 321)
        Me.lciRecMoneyTip.Name = "lciRecMoneyTip"
        Me.lciRecMoneyTip.Size = New System.Drawing.Size(394, 69)
        Me.lciRecMoneyTip.Text = "راهنما"
        Me.lciRecMoneyTip.TextSize = New System.Drawing.Size(96, 13)
        Me.lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'optHazinehEditPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(414, 476)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optHazinehEditPayment"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ویرایش اطلاعات پرداخت"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueAccTransfers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxSrcAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slueRecMoneys.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpMoneySource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciMoneySource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRecMoneys, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAccTransfers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRecMoneyTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PersianDatePickerPayDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rdrgrpPayKind As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbAccounts As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents lciAccounts As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtRefNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoExEditComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents rdrgrpMoneySource As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lciMoneySource As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents slueRecMoneys As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colChequeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMoney As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lciRecMoneys As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents slueAccTransfers As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSourceAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lciAccTransfers As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxSrcAccount As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colResidNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayKind As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lciRecMoneyTip As DevExpress.XtraLayout.LayoutControlItem
End Class
