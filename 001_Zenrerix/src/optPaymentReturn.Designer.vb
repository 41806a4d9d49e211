<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optPaymentReturn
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optPaymentReturn))
		Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
		Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
		Me.slueAccTransfers = New DevExpress.XtraEditors.SearchLookUpEdit()
		Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colSourceAccount = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.chkUseTahator = New DevExpress.XtraEditors.CheckEdit()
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
		Me.CalcEditKarmozd = New DevExpress.XtraEditors.CalcEdit()
		Me.PersonSelector1 = New Zenrerix.PersonSelector()
		Me.SearchLookUpEditCheques = New DevExpress.XtraEditors.SearchLookUpEdit()
		Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.txtRefNo = New DevExpress.XtraEditors.TextEdit()
		Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
		Me.PersianDatePicker1 = New PersianDatePicker.PersianDatePicker()
		Me.btnPay = New DevExpress.XtraEditors.SimpleButton()
		Me.rdrgrpPayKind = New DevExpress.XtraEditors.RadioGroup()
		Me.MemoExEdit1 = New DevExpress.XtraEditors.MemoExEdit()
		Me.txtNewCredit = New DevExpress.XtraEditors.TextEdit()
		Me.txtOldCredit = New DevExpress.XtraEditors.TextEdit()
		Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
		Me.CalcEditMoney = New DevExpress.XtraEditors.CalcEdit()
		Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
		Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
		Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
		Me.lciRefNo = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
		Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lciAccount = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lciCheques = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
		Me.lciKarmozd = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lciRecMoneys = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lciRecMoneyTip = New DevExpress.XtraLayout.LayoutControlItem()
		Me.lciAccTransfers = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
		Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
		Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
		CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.LayoutControl1.SuspendLayout()
		CType(Me.slueAccTransfers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkUseTahator.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.slueRecMoneys.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.rdrgrpMoneySource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CalcEditKarmozd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SearchLookUpEditCheques.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.MemoExEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNewCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtOldCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CalcEditMoney.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lciAccount, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lciCheques, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lciKarmozd, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lciRecMoneys, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lciRecMoneyTip, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lciAccTransfers, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.FlyoutPanel1.SuspendLayout()
		CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'LayoutControl1
		'
		Me.LayoutControl1.AllowCustomization = False
		Me.LayoutControl1.Controls.Add(Me.slueAccTransfers)
		Me.LayoutControl1.Controls.Add(Me.chkUseTahator)
		Me.LayoutControl1.Controls.Add(Me.slueRecMoneys)
		Me.LayoutControl1.Controls.Add(Me.rdrgrpMoneySource)
		Me.LayoutControl1.Controls.Add(Me.CalcEditKarmozd)
		Me.LayoutControl1.Controls.Add(Me.PersonSelector1)
		Me.LayoutControl1.Controls.Add(Me.SearchLookUpEditCheques)
		Me.LayoutControl1.Controls.Add(Me.txtRefNo)
		Me.LayoutControl1.Controls.Add(Me.btnClose)
		Me.LayoutControl1.Controls.Add(Me.PersianDatePicker1)
		Me.LayoutControl1.Controls.Add(Me.btnPay)
		Me.LayoutControl1.Controls.Add(Me.rdrgrpPayKind)
		Me.LayoutControl1.Controls.Add(Me.MemoExEdit1)
		Me.LayoutControl1.Controls.Add(Me.txtNewCredit)
		Me.LayoutControl1.Controls.Add(Me.txtOldCredit)
		Me.LayoutControl1.Controls.Add(Me.cmbAccounts)
		Me.LayoutControl1.Controls.Add(Me.CalcEditMoney)
		Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
		Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(5)
		Me.LayoutControl1.Name = "LayoutControl1"
		Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
		Me.LayoutControl1.OptionsView.AllowHotTrack = True
		Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
		Me.LayoutControl1.Root = Me.LayoutControlGroup1
		Me.LayoutControl1.Size = New System.Drawing.Size(674, 501)
		Me.LayoutControl1.TabIndex = 2
		Me.LayoutControl1.Text = "LayoutControl1"
		'
		'slueAccTransfers
		'
		Me.slueAccTransfers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.slueAccTransfers.Location = New System.Drawing.Point(4, 256)
		Me.slueAccTransfers.Name = "slueAccTransfers"
		Me.slueAccTransfers.Properties.ActionButtonIndex = 1
		Me.slueAccTransfers.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.slueAccTransfers.Properties.DisplayMember = "Id"
		Me.slueAccTransfers.Properties.NullText = "(انتخاب نشده)"
		Me.slueAccTransfers.Properties.ShowClearButton = False
		Me.slueAccTransfers.Properties.ValueMember = "Id"
		Me.slueAccTransfers.Properties.View = Me.GridView4
		Me.slueAccTransfers.Size = New System.Drawing.Size(333, 20)
		Me.slueAccTransfers.StyleController = Me.LayoutControl1
		Me.slueAccTransfers.TabIndex = 104
		'
		'GridView4
		'
		Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colSourceAccount, Me.colAmount, Me.colDate})
		Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GridView4.Name = "GridView4"
		Me.GridView4.OptionsFind.AlwaysVisible = True
		Me.GridView4.OptionsFind.FindNullPrompt = "جستجو..."
		Me.GridView4.OptionsFind.ShowCloseButton = False
		Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
		Me.GridView4.OptionsView.EnableAppearanceEvenRow = True
		Me.GridView4.OptionsView.EnableAppearanceOddRow = True
		Me.GridView4.OptionsView.ShowGroupPanel = False
		Me.GridView4.OptionsView.ShowIndicator = False
		Me.GridView4.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDate, DevExpress.Data.ColumnSortOrder.Descending)})
		'
		'GridColumn1
		'
		Me.GridColumn1.Caption = "شماره"
		Me.GridColumn1.FieldName = "Id"
		Me.GridColumn1.MaxWidth = 50
		Me.GridColumn1.Name = "GridColumn1"
		Me.GridColumn1.Visible = True
		Me.GridColumn1.VisibleIndex = 0
		Me.GridColumn1.Width = 50
		'
		'colSourceAccount
		'
		Me.colSourceAccount.AppearanceCell.Options.UseTextOptions = True
		Me.colSourceAccount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
		Me.colSourceAccount.AppearanceHeader.Options.UseTextOptions = True
		Me.colSourceAccount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.colSourceAccount.Caption = "از حساب"
		Me.colSourceAccount.FieldName = "mSrcAccount"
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
		Me.colDate.Caption = "تاریخ"
		Me.colDate.FieldName = "mDate"
		Me.colDate.Name = "colDate"
		Me.colDate.Visible = True
		Me.colDate.VisibleIndex = 3
		'
		'chkUseTahator
		'
		Me.chkUseTahator.Location = New System.Drawing.Point(4, 233)
		Me.chkUseTahator.Name = "chkUseTahator"
		Me.chkUseTahator.Properties.Caption = "برگشت از حساب پیش پرداخت"
		Me.chkUseTahator.Size = New System.Drawing.Size(333, 19)
		Me.chkUseTahator.StyleController = Me.LayoutControl1
		Me.chkUseTahator.TabIndex = 103
		'
		'slueRecMoneys
		'
		Me.slueRecMoneys.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.slueRecMoneys.Location = New System.Drawing.Point(4, 209)
		Me.slueRecMoneys.Name = "slueRecMoneys"
		Me.slueRecMoneys.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.slueRecMoneys.Properties.DisplayMember = "ResidNo"
		Me.slueRecMoneys.Properties.NullText = "(انتخاب نشده)"
		Me.slueRecMoneys.Properties.ShowClearButton = False
		Me.slueRecMoneys.Properties.ValueMember = "Id"
		Me.slueRecMoneys.Properties.View = Me.GridView5
		Me.slueRecMoneys.Size = New System.Drawing.Size(333, 20)
		Me.slueRecMoneys.StyleController = Me.LayoutControl1
		Me.slueRecMoneys.TabIndex = 102
		'
		'GridView5
		'
		Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colChequeID, Me.colResidNo, Me.colPayer, Me.colMoney, Me.colRecDate, Me.colPayKind, Me.colComment})
		Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GridView5.Name = "GridView5"
		Me.GridView5.OptionsFind.AlwaysVisible = True
		Me.GridView5.OptionsFind.FindNullPrompt = "جستجو..."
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
		Me.colChequeID.FieldName = "Id"
		Me.colChequeID.Name = "colChequeID"
		'
		'colResidNo
		'
		Me.colResidNo.Caption = "شماره سند"
		Me.colResidNo.FieldName = "ResidNo"
		Me.colResidNo.MinWidth = 50
		Me.colResidNo.Name = "colResidNo"
		Me.colResidNo.Visible = True
		Me.colResidNo.VisibleIndex = 0
		'
		'colPayer
		'
		Me.colPayer.Caption = "پرداخت کننده"
		Me.colPayer.FieldName = "FullName"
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
		Me.colRecDate.Caption = "تاریخ"
		Me.colRecDate.FieldName = "mRecDate"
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
		Me.colComment.Caption = "توضیحات"
		Me.colComment.FieldName = "Comments"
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
		Me.rdrgrpMoneySource.Location = New System.Drawing.Point(440, 209)
		Me.rdrgrpMoneySource.Name = "rdrgrpMoneySource"
		Me.rdrgrpMoneySource.Properties.Appearance.Options.UseTextOptions = True
		Me.rdrgrpMoneySource.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.rdrgrpMoneySource.Properties.Columns = 1
		Me.rdrgrpMoneySource.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "ثبت دریافتی جدید"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "دریافتی های ثبت شده"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "از حساب به حساب")})
		Me.rdrgrpMoneySource.Size = New System.Drawing.Size(131, 67)
		Me.rdrgrpMoneySource.StyleController = Me.LayoutControl1
		Me.rdrgrpMoneySource.TabIndex = 101
		'
		'CalcEditKarmozd
		'
		Me.CalcEditKarmozd.Location = New System.Drawing.Point(5, 301)
		Me.CalcEditKarmozd.Name = "CalcEditKarmozd"
		Me.CalcEditKarmozd.Properties.Appearance.Options.UseTextOptions = True
		Me.CalcEditKarmozd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
		Me.CalcEditKarmozd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.CalcEditKarmozd.Properties.Mask.EditMask = "n0"
		Me.CalcEditKarmozd.Properties.Mask.UseMaskAsDisplayFormat = True
		Me.CalcEditKarmozd.Properties.MaxLength = 10
		Me.CalcEditKarmozd.Size = New System.Drawing.Size(565, 20)
		Me.CalcEditKarmozd.StyleController = Me.LayoutControl1
		Me.CalcEditKarmozd.TabIndex = 100
		'
		'PersonSelector1
		'
		Me.PersonSelector1.CanAdd = False
		Me.PersonSelector1.CanClear = False
		Me.PersonSelector1.EditValue = 0
		Me.PersonSelector1.Location = New System.Drawing.Point(249, 4)
		Me.PersonSelector1.Margin = New System.Windows.Forms.Padding(0)
		Me.PersonSelector1.MinimumSize = New System.Drawing.Size(0, 28)
		Me.PersonSelector1.Name = "PersonSelector1"
		Me.PersonSelector1.ReadOnly = False
		Me.PersonSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.PersonSelector1.ShowBankAccountColumn = True
		Me.PersonSelector1.ShowUnitCodeColumn = True
		Me.PersonSelector1.Size = New System.Drawing.Size(322, 28)
		Me.PersonSelector1.TabIndex = 84
		Me.PersonSelector1.WithUnknown = False
		'
		'SearchLookUpEditCheques
		'
		Me.SearchLookUpEditCheques.Location = New System.Drawing.Point(4, 161)
		Me.SearchLookUpEditCheques.Name = "SearchLookUpEditCheques"
		Me.SearchLookUpEditCheques.Properties.ActionButtonIndex = 1
		Me.SearchLookUpEditCheques.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.SearchLookUpEditCheques.Properties.DisplayMember = "ChqID"
		Me.SearchLookUpEditCheques.Properties.NullText = ""
		Me.SearchLookUpEditCheques.Properties.ValueMember = "Id"
		Me.SearchLookUpEditCheques.Properties.View = Me.GridView2
		Me.SearchLookUpEditCheques.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.SearchLookUpEditCheques.Size = New System.Drawing.Size(567, 20)
		Me.SearchLookUpEditCheques.StyleController = Me.LayoutControl1
		Me.SearchLookUpEditCheques.TabIndex = 83
		'
		'GridView2
		'
		Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
		Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.GridView2.Name = "GridView2"
		Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
		Me.GridView2.OptionsView.ShowGroupPanel = False
		Me.GridView2.OptionsView.ShowIndicator = False
		'
		'GridColumn3
		'
		Me.GridColumn3.FieldName = "Id"
		Me.GridColumn3.Name = "GridColumn3"
		'
		'GridColumn4
		'
		Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
		Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
		Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
		Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.GridColumn4.Caption = "شماره چک"
		Me.GridColumn4.FieldName = "ChqID"
		Me.GridColumn4.Name = "GridColumn4"
		Me.GridColumn4.Visible = True
		Me.GridColumn4.VisibleIndex = 0
		'
		'GridColumn5
		'
		Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
		Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.GridColumn5.Caption = "تاریخ چک"
		Me.GridColumn5.FieldName = "ChqDate"
		Me.GridColumn5.Name = "GridColumn5"
		Me.GridColumn5.Visible = True
		Me.GridColumn5.VisibleIndex = 1
		'
		'GridColumn6
		'
		Me.GridColumn6.Caption = "مبلغ چک"
		Me.GridColumn6.FieldName = "Amount"
		Me.GridColumn6.Name = "GridColumn6"
		Me.GridColumn6.Visible = True
		Me.GridColumn6.VisibleIndex = 2
		'
		'txtRefNo
		'
		Me.txtRefNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtRefNo.EditValue = ""
		Me.txtRefNo.Location = New System.Drawing.Point(4, 185)
		Me.txtRefNo.Name = "txtRefNo"
		Me.txtRefNo.Properties.AppearanceDisabled.Options.UseTextOptions = True
		Me.txtRefNo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.txtRefNo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
		Me.txtRefNo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.txtRefNo.Size = New System.Drawing.Size(567, 20)
		Me.txtRefNo.StyleController = Me.LayoutControl1
		Me.txtRefNo.TabIndex = 58
		Me.txtRefNo.Visible = False
		'
		'btnClose
		'
		Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
		Me.btnClose.Location = New System.Drawing.Point(4, 459)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(118, 38)
		Me.btnClose.StyleController = Me.LayoutControl1
		Me.btnClose.TabIndex = 1
		Me.btnClose.Text = "بستن"
		'
		'PersianDatePicker1
		'
		Me.PersianDatePicker1.EnterMoveNextControl = False
		Me.PersianDatePicker1.LoadEmpty = False
		Me.PersianDatePicker1.Location = New System.Drawing.Point(4, 36)
		Me.PersianDatePicker1.Margin = New System.Windows.Forms.Padding(0)
		Me.PersianDatePicker1.MaximumSize = New System.Drawing.Size(0, 30)
		Me.PersianDatePicker1.MinimumSize = New System.Drawing.Size(116, 30)
		Me.PersianDatePicker1.Name = "PersianDatePicker1"
		Me.PersianDatePicker1.ReadOnly = False
		Me.PersianDatePicker1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PersianDatePicker1.Serial = "6099"
		Me.PersianDatePicker1.Size = New System.Drawing.Size(142, 30)
		Me.PersianDatePicker1.TabIndex = 57
		'
		'btnPay
		'
		Me.btnPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.btnPay.Image = CType(resources.GetObject("btnPay.Image"), System.Drawing.Image)
		Me.btnPay.Location = New System.Drawing.Point(4, 352)
		Me.btnPay.Name = "btnPay"
		Me.btnPay.Size = New System.Drawing.Size(145, 38)
		Me.btnPay.StyleController = Me.LayoutControl1
		Me.btnPay.TabIndex = 10
		Me.btnPay.Text = "برگشت مبلغ"
		'
		'rdrgrpPayKind
		'
		Me.rdrgrpPayKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.rdrgrpPayKind.Location = New System.Drawing.Point(4, 94)
		Me.rdrgrpPayKind.Name = "rdrgrpPayKind"
		Me.rdrgrpPayKind.Properties.Appearance.Options.UseTextOptions = True
		Me.rdrgrpPayKind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.rdrgrpPayKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "بانک"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "صندوق"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "چک"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "کارت بانکی")})
		Me.rdrgrpPayKind.Size = New System.Drawing.Size(567, 63)
		Me.rdrgrpPayKind.StyleController = Me.LayoutControl1
		Me.rdrgrpPayKind.TabIndex = 6
		'
		'MemoExEdit1
		'
		Me.MemoExEdit1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.MemoExEdit1.Location = New System.Drawing.Point(4, 328)
		Me.MemoExEdit1.Name = "MemoExEdit1"
		Me.MemoExEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.MemoExEdit1.Properties.ShowIcon = False
		Me.MemoExEdit1.Size = New System.Drawing.Size(567, 20)
		Me.MemoExEdit1.StyleController = Me.LayoutControl1
		Me.MemoExEdit1.TabIndex = 9
		'
		'txtNewCredit
		'
		Me.txtNewCredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtNewCredit.EditValue = ""
		Me.txtNewCredit.Location = New System.Drawing.Point(337, 352)
		Me.txtNewCredit.Name = "txtNewCredit"
		Me.txtNewCredit.Properties.Mask.EditMask = "n0"
		Me.txtNewCredit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
		Me.txtNewCredit.Properties.Mask.UseMaskAsDisplayFormat = True
		Me.txtNewCredit.Properties.MaxLength = 20
		Me.txtNewCredit.Properties.ReadOnly = True
		Me.txtNewCredit.Size = New System.Drawing.Size(234, 20)
		Me.txtNewCredit.StyleController = Me.LayoutControl1
		Me.txtNewCredit.TabIndex = 8
		'
		'txtOldCredit
		'
		Me.txtOldCredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtOldCredit.EditValue = "0"
		Me.txtOldCredit.Enabled = False
		Me.txtOldCredit.Location = New System.Drawing.Point(4, 4)
		Me.txtOldCredit.Name = "txtOldCredit"
		Me.txtOldCredit.Properties.Mask.EditMask = "n0"
		Me.txtOldCredit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
		Me.txtOldCredit.Properties.Mask.UseMaskAsDisplayFormat = True
		Me.txtOldCredit.Properties.MaxLength = 20
		Me.txtOldCredit.Size = New System.Drawing.Size(142, 20)
		Me.txtOldCredit.StyleController = Me.LayoutControl1
		Me.txtOldCredit.TabIndex = 3
		'
		'cmbAccounts
		'
		Me.cmbAccounts.Location = New System.Drawing.Point(4, 70)
		Me.cmbAccounts.Name = "cmbAccounts"
		Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cmbAccounts.Properties.Sorted = True
		Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.cmbAccounts.Size = New System.Drawing.Size(567, 20)
		Me.cmbAccounts.StyleController = Me.LayoutControl1
		Me.cmbAccounts.TabIndex = 5
		'
		'CalcEditMoney
		'
		Me.CalcEditMoney.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.CalcEditMoney.Location = New System.Drawing.Point(249, 36)
		Me.CalcEditMoney.Name = "CalcEditMoney"
		Me.CalcEditMoney.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
		Me.CalcEditMoney.Properties.Appearance.Options.UseTextOptions = True
		Me.CalcEditMoney.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
		Me.CalcEditMoney.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.CalcEditMoney.Properties.Mask.EditMask = "n0"
		Me.CalcEditMoney.Properties.Mask.UseMaskAsDisplayFormat = True
		Me.CalcEditMoney.Properties.MaxLength = 10
		Me.CalcEditMoney.Size = New System.Drawing.Size(322, 20)
		Me.CalcEditMoney.StyleController = Me.LayoutControl1
		Me.CalcEditMoney.TabIndex = 4
		ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
		ConditionValidationRule1.ErrorText = "مبلغ وارده شده نمی تواند کوچکتر یا مساوی با صفر باشد"
		Me.DxValidationProvider1.SetValidationRule(Me.CalcEditMoney, ConditionValidationRule1)
		'
		'LayoutControlGroup1
		'
		Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseTextOptions = True
		Me.LayoutControlGroup1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.LayoutControlGroup1.CustomizationFormText = "Root"
		Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
		Me.LayoutControlGroup1.GroupBordersVisible = False
		Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem16, Me.EmptySpaceItem3, Me.EmptySpaceItem1, Me.lciRefNo, Me.LayoutControlItem9, Me.LayoutControlItem13, Me.EmptySpaceItem2, Me.LayoutControlItem2, Me.LayoutControlItem5, Me.lciAccount, Me.lciCheques, Me.LayoutControlItem10, Me.LayoutControlGroup2, Me.LayoutControlItem1, Me.lciRecMoneys, Me.lciRecMoneyTip, Me.lciAccTransfers, Me.LayoutControlItem3, Me.LayoutControlItem12})
		Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
		Me.LayoutControlGroup1.Name = "Root"
		Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
		Me.LayoutControlGroup1.Size = New System.Drawing.Size(674, 501)
		Me.LayoutControlGroup1.TextVisible = False
		'
		'LayoutControlItem7
		'
		Me.LayoutControlItem7.Control = Me.rdrgrpPayKind
		Me.LayoutControlItem7.CustomizationFormText = "نوع پرداخت"
		Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 90)
		Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(0, 67)
		Me.LayoutControlItem7.MinSize = New System.Drawing.Size(143, 67)
		Me.LayoutControlItem7.Name = "LayoutControlItem7"
		Me.LayoutControlItem7.Size = New System.Drawing.Size(670, 67)
		Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.LayoutControlItem7.Text = "نوع پرداخت"
		Me.LayoutControlItem7.TextLocation = DevExpress.Utils.Locations.Top
		Me.LayoutControlItem7.TextSize = New System.Drawing.Size(96, 13)
		'
		'LayoutControlItem16
		'
		Me.LayoutControlItem16.Control = Me.btnClose
		Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
		Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 455)
		Me.LayoutControlItem16.Name = "LayoutControlItem16"
		Me.LayoutControlItem16.Size = New System.Drawing.Size(122, 42)
		Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem16.TextVisible = False
		'
		'EmptySpaceItem3
		'
		Me.EmptySpaceItem3.AllowHotTrack = False
		Me.EmptySpaceItem3.Location = New System.Drawing.Point(122, 455)
		Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
		Me.EmptySpaceItem3.Size = New System.Drawing.Size(548, 42)
		Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
		'
		'EmptySpaceItem1
		'
		Me.EmptySpaceItem1.AllowHotTrack = False
		Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
		Me.EmptySpaceItem1.Location = New System.Drawing.Point(149, 348)
		Me.EmptySpaceItem1.MaxSize = New System.Drawing.Size(0, 36)
		Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(10, 36)
		Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
		Me.EmptySpaceItem1.Size = New System.Drawing.Size(184, 42)
		Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
		'
		'lciRefNo
		'
		Me.lciRefNo.Control = Me.txtRefNo
		Me.lciRefNo.CustomizationFormText = "شماره سند"
		Me.lciRefNo.Location = New System.Drawing.Point(0, 181)
		Me.lciRefNo.Name = "lciRefNo"
		Me.lciRefNo.Size = New System.Drawing.Size(670, 24)
		Me.lciRefNo.Text = "شماره سند"
		Me.lciRefNo.TextLocation = DevExpress.Utils.Locations.Top
		Me.lciRefNo.TextSize = New System.Drawing.Size(96, 13)
		'
		'LayoutControlItem9
		'
		Me.LayoutControlItem9.Control = Me.txtNewCredit
		Me.LayoutControlItem9.CustomizationFormText = "اعتبار بعد از پرداخت"
		Me.LayoutControlItem9.Location = New System.Drawing.Point(333, 348)
		Me.LayoutControlItem9.Name = "LayoutControlItem9"
		Me.LayoutControlItem9.Size = New System.Drawing.Size(337, 42)
		Me.LayoutControlItem9.Text = "اعتبار بعد از پرداخت"
		Me.LayoutControlItem9.TextLocation = DevExpress.Utils.Locations.Top
		Me.LayoutControlItem9.TextSize = New System.Drawing.Size(96, 13)
		'
		'LayoutControlItem13
		'
		Me.LayoutControlItem13.Control = Me.btnPay
		Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
		Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 348)
		Me.LayoutControlItem13.Name = "LayoutControlItem13"
		Me.LayoutControlItem13.Size = New System.Drawing.Size(149, 42)
		Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem13.TextVisible = False
		'
		'EmptySpaceItem2
		'
		Me.EmptySpaceItem2.AllowHotTrack = False
		Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 390)
		Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
		Me.EmptySpaceItem2.Size = New System.Drawing.Size(670, 65)
		Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
		'
		'LayoutControlItem2
		'
		Me.LayoutControlItem2.Control = Me.PersonSelector1
		Me.LayoutControlItem2.Location = New System.Drawing.Point(245, 0)
		Me.LayoutControlItem2.Name = "LayoutControlItem2"
		Me.LayoutControlItem2.Size = New System.Drawing.Size(425, 32)
		Me.LayoutControlItem2.Text = "پرداخت کننده :"
		Me.LayoutControlItem2.TextSize = New System.Drawing.Size(96, 13)
		'
		'LayoutControlItem5
		'
		Me.LayoutControlItem5.Control = Me.CalcEditMoney
		Me.LayoutControlItem5.CustomizationFormText = "مبلغ برداشتی"
		Me.LayoutControlItem5.Location = New System.Drawing.Point(245, 32)
		Me.LayoutControlItem5.Name = "LayoutControlItem5"
		Me.LayoutControlItem5.Size = New System.Drawing.Size(425, 34)
		Me.LayoutControlItem5.Text = "مبلغ برداشتی "
		Me.LayoutControlItem5.TextLocation = DevExpress.Utils.Locations.Top
		Me.LayoutControlItem5.TextSize = New System.Drawing.Size(96, 13)
		'
		'lciAccount
		'
		Me.lciAccount.Control = Me.cmbAccounts
		Me.lciAccount.CustomizationFormText = "بابت حساب :"
		Me.lciAccount.Location = New System.Drawing.Point(0, 66)
		Me.lciAccount.Name = "lciAccount"
		Me.lciAccount.Size = New System.Drawing.Size(670, 24)
		Me.lciAccount.Text = "بابت حساب "
		Me.lciAccount.TextLocation = DevExpress.Utils.Locations.Top
		Me.lciAccount.TextSize = New System.Drawing.Size(96, 13)
		'
		'lciCheques
		'
		Me.lciCheques.Control = Me.SearchLookUpEditCheques
		Me.lciCheques.Location = New System.Drawing.Point(0, 157)
		Me.lciCheques.Name = "lciCheques"
		Me.lciCheques.Size = New System.Drawing.Size(670, 24)
		Me.lciCheques.Text = "چک های صادره"
		Me.lciCheques.TextLocation = DevExpress.Utils.Locations.Top
		Me.lciCheques.TextSize = New System.Drawing.Size(96, 13)
		'
		'LayoutControlItem10
		'
		Me.LayoutControlItem10.Control = Me.MemoExEdit1
		Me.LayoutControlItem10.CustomizationFormText = "شرح"
		Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 324)
		Me.LayoutControlItem10.Name = "LayoutControlItem10"
		Me.LayoutControlItem10.Size = New System.Drawing.Size(670, 24)
		Me.LayoutControlItem10.Text = "شرح"
		Me.LayoutControlItem10.TextLocation = DevExpress.Utils.Locations.Top
		Me.LayoutControlItem10.TextSize = New System.Drawing.Size(96, 13)
		'
		'LayoutControlGroup2
		'
		Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciKarmozd})
		Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 276)
		Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
		Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
		Me.LayoutControlGroup2.Size = New System.Drawing.Size(670, 48)
		Me.LayoutControlGroup2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 2, 2)
		Me.LayoutControlGroup2.Text = "کارمزد"
		'
		'lciKarmozd
		'
		Me.lciKarmozd.Control = Me.CalcEditKarmozd
		Me.lciKarmozd.Location = New System.Drawing.Point(0, 0)
		Me.lciKarmozd.Name = "lciKarmozd"
		Me.lciKarmozd.Size = New System.Drawing.Size(668, 24)
		Me.lciKarmozd.Text = "مبلغ"
		Me.lciKarmozd.TextSize = New System.Drawing.Size(96, 13)
		'
		'LayoutControlItem1
		'
		Me.LayoutControlItem1.Control = Me.rdrgrpMoneySource
		Me.LayoutControlItem1.Location = New System.Drawing.Point(436, 205)
		Me.LayoutControlItem1.Name = "LayoutControlItem1"
		Me.LayoutControlItem1.Size = New System.Drawing.Size(234, 71)
		Me.LayoutControlItem1.Text = "منبع وجه ورودی"
		Me.LayoutControlItem1.TextSize = New System.Drawing.Size(96, 13)
		'
		'lciRecMoneys
		'
		Me.lciRecMoneys.Control = Me.slueRecMoneys
		Me.lciRecMoneys.Location = New System.Drawing.Point(0, 205)
		Me.lciRecMoneys.Name = "lciRecMoneys"
		Me.lciRecMoneys.Size = New System.Drawing.Size(436, 24)
		Me.lciRecMoneys.Text = "دریافتی :"
		Me.lciRecMoneys.TextSize = New System.Drawing.Size(96, 13)
		Me.lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
		'
		'lciRecMoneyTip
		'
		Me.lciRecMoneyTip.Control = Me.chkUseTahator
		Me.lciRecMoneyTip.Location = New System.Drawing.Point(0, 229)
		Me.lciRecMoneyTip.Name = "lciRecMoneyTip"
		Me.lciRecMoneyTip.Size = New System.Drawing.Size(436, 23)
		Me.lciRecMoneyTip.Text = "دریافتی"
		Me.lciRecMoneyTip.TextSize = New System.Drawing.Size(96, 13)
		Me.lciRecMoneyTip.TrimClientAreaToControl = False
		Me.lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
		'
		'lciAccTransfers
		'
		Me.lciAccTransfers.Control = Me.slueAccTransfers
		Me.lciAccTransfers.Location = New System.Drawing.Point(0, 252)
		Me.lciAccTransfers.Name = "lciAccTransfers"
		Me.lciAccTransfers.Size = New System.Drawing.Size(436, 24)
		Me.lciAccTransfers.Text = "حواله پرداختی :"
		Me.lciAccTransfers.TextSize = New System.Drawing.Size(96, 13)
		Me.lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
		'
		'LayoutControlItem3
		'
		Me.LayoutControlItem3.Control = Me.txtOldCredit
		Me.LayoutControlItem3.CustomizationFormText = "اعتبار فرد"
		Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
		Me.LayoutControlItem3.Name = "LayoutControlItem3"
		Me.LayoutControlItem3.Size = New System.Drawing.Size(245, 32)
		Me.LayoutControlItem3.Text = "اعتبار فرد"
		Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Top
		Me.LayoutControlItem3.TextSize = New System.Drawing.Size(96, 13)
		'
		'LayoutControlItem12
		'
		Me.LayoutControlItem12.Control = Me.PersianDatePicker1
		Me.LayoutControlItem12.CustomizationFormText = "تاریخ :"
		Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 32)
		Me.LayoutControlItem12.Name = "LayoutControlItem12"
		Me.LayoutControlItem12.Size = New System.Drawing.Size(245, 34)
		Me.LayoutControlItem12.Text = "تاریخ"
		Me.LayoutControlItem12.TextLocation = DevExpress.Utils.Locations.Top
		Me.LayoutControlItem12.TextSize = New System.Drawing.Size(96, 13)
		'
		'FlyoutPanel1
		'
		Me.FlyoutPanel1.Controls.Add(Me.lblMessage)
		Me.FlyoutPanel1.Location = New System.Drawing.Point(152, 403)
		Me.FlyoutPanel1.Name = "FlyoutPanel1"
		Me.FlyoutPanel1.Options.CloseOnOuterClick = True
		Me.FlyoutPanel1.OwnerControl = Me
		Me.FlyoutPanel1.Size = New System.Drawing.Size(342, 40)
		Me.FlyoutPanel1.TabIndex = 88
		'
		'lblMessage
		'
		Me.lblMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
		Me.lblMessage.Appearance.ForeColor = System.Drawing.Color.Green
		Me.lblMessage.Appearance.Options.UseFont = True
		Me.lblMessage.Appearance.Options.UseForeColor = True
		Me.lblMessage.Appearance.Options.UseTextOptions = True
		Me.lblMessage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.lblMessage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
		Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblMessage.Location = New System.Drawing.Point(0, 0)
		Me.lblMessage.Name = "lblMessage"
		Me.lblMessage.Size = New System.Drawing.Size(342, 40)
		Me.lblMessage.TabIndex = 1
		Me.lblMessage.Text = "اعتبار مالی با موفقیت برگشت خورد"
		'
		'optPaymentReturn
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.ClientSize = New System.Drawing.Size(674, 501)
		Me.Controls.Add(Me.FlyoutPanel1)
		Me.Controls.Add(Me.LayoutControl1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "optPaymentReturn"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.ShowIcon = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "برگشت دادن پرداخت اشتباه"
		CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.LayoutControl1.ResumeLayout(False)
		CType(Me.slueAccTransfers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkUseTahator.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.slueRecMoneys.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rdrgrpMoneySource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CalcEditKarmozd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SearchLookUpEditCheques.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.MemoExEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNewCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtOldCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CalcEditMoney.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lciRefNo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lciAccount, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lciCheques, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lciKarmozd, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lciRecMoneys, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lciRecMoneyTip, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lciAccTransfers, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.FlyoutPanel1.ResumeLayout(False)
		CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents btnPay As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents txtNewCredit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents txtOldCredit As DevExpress.XtraEditors.TextEdit
	Friend WithEvents MemoExEdit1 As DevExpress.XtraEditors.MemoExEdit
	Friend WithEvents CalcEditMoney As DevExpress.XtraEditors.CalcEdit
	Friend WithEvents cmbAccounts As DevExpress.XtraEditors.ImageComboBoxEdit
	Friend WithEvents rdrgrpPayKind As DevExpress.XtraEditors.RadioGroup
	Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
	Friend WithEvents PersianDatePicker1 As PersianDatePicker.PersianDatePicker
	Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents lciAccount As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
	Friend WithEvents txtRefNo As DevExpress.XtraEditors.TextEdit
	Friend WithEvents lciRefNo As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
	Friend WithEvents SearchLookUpEditCheques As DevExpress.XtraEditors.SearchLookUpEdit
	Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
	Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents lciCheques As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
	Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
	Friend WithEvents lblMessage As DevExpress.XtraEditors.LabelControl
	Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
	Friend WithEvents PersonSelector1 As Zenrerix.PersonSelector
	Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents CalcEditKarmozd As DevExpress.XtraEditors.CalcEdit
	Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
	Friend WithEvents lciKarmozd As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents rdrgrpMoneySource As DevExpress.XtraEditors.RadioGroup
	Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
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
	Friend WithEvents chkUseTahator As DevExpress.XtraEditors.CheckEdit
	Friend WithEvents lciRecMoneyTip As DevExpress.XtraLayout.LayoutControlItem
	Friend WithEvents slueAccTransfers As DevExpress.XtraEditors.SearchLookUpEdit
	Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
	Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colSourceAccount As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents lciAccTransfers As DevExpress.XtraLayout.LayoutControlItem
End Class
