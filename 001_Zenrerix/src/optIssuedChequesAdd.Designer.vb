<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optIssuedChequesAdd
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
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.SearchLookUpEditChequeBooks = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStartNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MemoExEditComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInsertIssuedCheque = New DevExpress.XtraEditors.SimpleButton()
        Me.CalcEditMoney = New DevExpress.XtraEditors.CalcEdit()
        Me.PersianDatePickerChequeDate = New PersianDatePicker.PersianDatePicker()
        Me.txtChequeNo = New DevExpress.XtraEditors.TextEdit()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciAccount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciCheckBook = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DxValidationProvider2 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.SearchLookUpEditChequeBooks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditMoney.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChequeNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheckBook, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.SearchLookUpEditChequeBooks)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditComment)
        Me.LayoutControl1.Controls.Add(Me.btnCancel)
        Me.LayoutControl1.Controls.Add(Me.btnInsertIssuedCheque)
        Me.LayoutControl1.Controls.Add(Me.CalcEditMoney)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerChequeDate)
        Me.LayoutControl1.Controls.Add(Me.txtChequeNo)
        Me.LayoutControl1.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(396, 255)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'SearchLookUpEditChequeBooks
        '
        Me.SearchLookUpEditChequeBooks.Location = New System.Drawing.Point(12, 142)
        Me.SearchLookUpEditChequeBooks.Name = "SearchLookUpEditChequeBooks"
        Me.SearchLookUpEditChequeBooks.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SearchLookUpEditChequeBooks.Properties.DisplayMember = "CheckbookTitle"
        Me.SearchLookUpEditChequeBooks.Properties.NullText = ""
        Me.SearchLookUpEditChequeBooks.Properties.ValueMember = "CheckBookID"
        Me.SearchLookUpEditChequeBooks.Properties.View = Me.GridView1
        Me.SearchLookUpEditChequeBooks.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SearchLookUpEditChequeBooks.Size = New System.Drawing.Size(318, 20)
        Me.SearchLookUpEditChequeBooks.StyleController = Me.LayoutControl1
        Me.SearchLookUpEditChequeBooks.TabIndex = 83
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colTitle, Me.colStartNumber, Me.colEndNumber})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "Id"
        Me.GridColumn1.FieldName = "CheckBookID"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'colTitle
        '
        Me.colTitle.AppearanceCell.Options.UseTextOptions = True
        Me.colTitle.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.colTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTitle.Caption = "عنوان"
        Me.colTitle.FieldName = "CheckbookTitle"
        Me.colTitle.Name = "colTitle"
        Me.colTitle.Visible = True
        Me.colTitle.VisibleIndex = 1
        '
        'colStartNumber
        '
        Me.colStartNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colStartNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colStartNumber.AppearanceHeader.Options.UseTextOptions = True
        Me.colStartNumber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStartNumber.Caption = "شماره شروع"
        Me.colStartNumber.FieldName = "StartNumber"
        Me.colStartNumber.Name = "colStartNumber"
        Me.colStartNumber.Visible = True
        Me.colStartNumber.VisibleIndex = 2
        '
        'colEndNumber
        '
        Me.colEndNumber.AppearanceCell.Options.UseTextOptions = True
        Me.colEndNumber.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colEndNumber.AppearanceHeader.Options.UseTextOptions = True
        Me.colEndNumber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEndNumber.Caption = "تاریخ"
        Me.colEndNumber.FieldName = "EndNumber"
        Me.colEndNumber.Name = "colEndNumber"
        Me.colEndNumber.Visible = True
        Me.colEndNumber.VisibleIndex = 3
        '
        'MemoExEditComment
        '
        Me.MemoExEditComment.Location = New System.Drawing.Point(12, 118)
        Me.MemoExEditComment.Name = "MemoExEditComment"
        Me.MemoExEditComment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditComment.Properties.ShowIcon = False
        Me.MemoExEditComment.Size = New System.Drawing.Size(318, 20)
        Me.MemoExEditComment.StyleController = Me.LayoutControl1
        Me.MemoExEditComment.TabIndex = 85
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(12, 221)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(138, 22)
        Me.btnCancel.StyleController = Me.LayoutControl1
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "انصراف"
        '
        'btnInsertIssuedCheque
        '
        Me.btnInsertIssuedCheque.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnInsertIssuedCheque.Location = New System.Drawing.Point(240, 221)
        Me.btnInsertIssuedCheque.Name = "btnInsertIssuedCheque"
        Me.btnInsertIssuedCheque.Size = New System.Drawing.Size(144, 22)
        Me.btnInsertIssuedCheque.StyleController = Me.LayoutControl1
        Me.btnInsertIssuedCheque.TabIndex = 8
        Me.btnInsertIssuedCheque.Text = "ثبت"
        '
        'CalcEditMoney
        '
        Me.CalcEditMoney.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditMoney.Location = New System.Drawing.Point(12, 94)
        Me.CalcEditMoney.Name = "CalcEditMoney"
        Me.CalcEditMoney.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditMoney.Properties.Mask.EditMask = "#,#"
        Me.CalcEditMoney.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditMoney.Properties.MaxLength = 10
        Me.CalcEditMoney.Size = New System.Drawing.Size(318, 20)
        Me.CalcEditMoney.StyleController = Me.LayoutControl1
        Me.CalcEditMoney.TabIndex = 6
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "مقدار طبق الگو صحیح وارد نشده است."
        Me.DxValidationProvider2.SetValidationRule(Me.CalcEditMoney, ConditionValidationRule1)
        '
        'PersianDatePickerChequeDate
        '
        Me.PersianDatePickerChequeDate.EnterMoveNextControl = False
        Me.PersianDatePickerChequeDate.LoadEmpty = False
        Me.PersianDatePickerChequeDate.Location = New System.Drawing.Point(12, 60)
        Me.PersianDatePickerChequeDate.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePickerChequeDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerChequeDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerChequeDate.Name = "PersianDatePickerChequeDate"
        Me.PersianDatePickerChequeDate.ReadOnly = False
        Me.PersianDatePickerChequeDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerChequeDate.Serial = "YOUR_DATEPICKER_SERIAL"
        Me.PersianDatePickerChequeDate.Size = New System.Drawing.Size(318, 30)
        Me.PersianDatePickerChequeDate.TabIndex = 69
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtChequeNo.EditValue = ""
        Me.txtChequeNo.Location = New System.Drawing.Point(12, 36)
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtChequeNo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtChequeNo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtChequeNo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtChequeNo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtChequeNo.Size = New System.Drawing.Size(318, 20)
        Me.txtChequeNo.StyleController = Me.LayoutControl1
        Me.txtChequeNo.TabIndex = 68
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "مقدار طبق الگو صحیح وارد نشده است."
        Me.DxValidationProvider2.SetValidationRule(Me.txtChequeNo, ConditionValidationRule2)
        Me.txtChequeNo.Visible = False
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Location = New System.Drawing.Point(12, 12)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccounts.Properties.Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(318, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl1
        Me.cmbAccounts.TabIndex = 31
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "مقدار طبق الگو صحیح وارد نشده است."
        Me.DxValidationProvider2.SetValidationRule(Me.cmbAccounts, ConditionValidationRule3)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciAccount, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.EmptySpaceItem1, Me.LayoutControlItem1, Me.EmptySpaceItem2, Me.lciCheckBook})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(396, 255)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lciAccount
        '
        Me.lciAccount.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciAccount.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciAccount.Control = Me.cmbAccounts
        Me.lciAccount.Location = New System.Drawing.Point(0, 0)
        Me.lciAccount.Name = "lciAccount"
        Me.lciAccount.Size = New System.Drawing.Size(376, 24)
        Me.lciAccount.Text = "صندوق"
        Me.lciAccount.TextSize = New System.Drawing.Size(51, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.txtChequeNo
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(376, 24)
        Me.LayoutControlItem2.Text = "شماره چک"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(51, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.PersianDatePickerChequeDate
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(376, 34)
        Me.LayoutControlItem3.Text = "تاریخ"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(51, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.CalcEditMoney
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 82)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(376, 24)
        Me.LayoutControlItem4.Text = "مبلغ"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(51, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnInsertIssuedCheque
        Me.LayoutControlItem5.Location = New System.Drawing.Point(228, 209)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(148, 26)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnCancel
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 209)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(142, 26)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(142, 209)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(86, 26)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.MemoExEditComment
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 106)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(376, 24)
        Me.LayoutControlItem1.Text = "توضیح"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(51, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 154)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(376, 55)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciCheckBook
        '
        Me.lciCheckBook.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lciCheckBook.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lciCheckBook.Control = Me.SearchLookUpEditChequeBooks
        Me.lciCheckBook.Enabled = False
        Me.lciCheckBook.Location = New System.Drawing.Point(0, 130)
        Me.lciCheckBook.Name = "lciCheckBook"
        Me.lciCheckBook.Size = New System.Drawing.Size(376, 24)
        Me.lciCheckBook.Text = "دسته چک"
        Me.lciCheckBook.TextSize = New System.Drawing.Size(51, 13)
        '
        'optIssuedChequesAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(396, 255)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optIssuedChequesAdd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "دریافت چک"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.SearchLookUpEditChequeBooks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditMoney.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChequeNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheckBook, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents cmbAccounts As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents lciAccount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtChequeNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerChequeDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditMoney As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInsertIssuedCheque As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DxValidationProvider2 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents MemoExEditComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SearchLookUpEditChequeBooks As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStartNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lciCheckBook As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colTitle As DevExpress.XtraGrid.Columns.GridColumn
End Class
