<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optAccountTransferEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optAccountTransferEdit))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.CalcEditMoney = New DevExpress.XtraEditors.CalcEdit()
        Me.MemoExEditTarget = New DevExpress.XtraEditors.MemoExEdit()
        Me.MemoExEditSrc = New DevExpress.XtraEditors.MemoExEdit()
        Me.cmbTargetAccount = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.txtRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.cmbSrcAccount = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.rdrgrpPayKind = New DevExpress.XtraEditors.RadioGroup()
        Me.PersianDatePickerTransferDate = New PersianDatePicker.PersianDatePicker()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.CalcEditMoney.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditTarget.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditSrc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTargetAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSrcAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.CalcEditMoney)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditTarget)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditSrc)
        Me.LayoutControl1.Controls.Add(Me.cmbTargetAccount)
        Me.LayoutControl1.Controls.Add(Me.btnEdit)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.txtRefNo)
        Me.LayoutControl1.Controls.Add(Me.cmbSrcAccount)
        Me.LayoutControl1.Controls.Add(Me.rdrgrpPayKind)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerTransferDate)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(349, 452)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'CalcEditMoney
        '
        Me.CalcEditMoney.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditMoney.Location = New System.Drawing.Point(12, 46)
        Me.CalcEditMoney.Name = "CalcEditMoney"
        Me.CalcEditMoney.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.CalcEditMoney.Properties.Appearance.Font = New System.Drawing.Font("B Zar", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CalcEditMoney.Properties.Appearance.Options.UseFont = True
        Me.CalcEditMoney.Properties.Appearance.Options.UseTextOptions = True
        Me.CalcEditMoney.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CalcEditMoney.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditMoney.Properties.Mask.EditMask = "n0"
        Me.CalcEditMoney.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditMoney.Size = New System.Drawing.Size(257, 28)
        Me.CalcEditMoney.StyleController = Me.LayoutControl1
        Me.CalcEditMoney.TabIndex = 5
        '
        'MemoExEditTarget
        '
        Me.MemoExEditTarget.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditTarget.Location = New System.Drawing.Point(13, 372)
        Me.MemoExEditTarget.Name = "MemoExEditTarget"
        Me.MemoExEditTarget.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditTarget.Properties.ShowIcon = False
        Me.MemoExEditTarget.Size = New System.Drawing.Size(255, 20)
        Me.MemoExEditTarget.StyleController = Me.LayoutControl1
        Me.MemoExEditTarget.TabIndex = 65
        '
        'MemoExEditSrc
        '
        Me.MemoExEditSrc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoExEditSrc.Location = New System.Drawing.Point(13, 126)
        Me.MemoExEditSrc.Name = "MemoExEditSrc"
        Me.MemoExEditSrc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditSrc.Properties.ShowIcon = False
        Me.MemoExEditSrc.Size = New System.Drawing.Size(255, 20)
        Me.MemoExEditSrc.StyleController = Me.LayoutControl1
        Me.MemoExEditSrc.TabIndex = 10
        '
        'cmbTargetAccount
        '
        Me.cmbTargetAccount.Location = New System.Drawing.Point(13, 348)
        Me.cmbTargetAccount.Name = "cmbTargetAccount"
        Me.cmbTargetAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTargetAccount.Properties.Sorted = True
        Me.cmbTargetAccount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbTargetAccount.Size = New System.Drawing.Size(255, 20)
        Me.cmbTargetAccount.StyleController = Me.LayoutControl1
        Me.cmbTargetAccount.TabIndex = 7
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.Location = New System.Drawing.Point(200, 402)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(137, 38)
        Me.btnEdit.StyleController = Me.LayoutControl1
        Me.btnEdit.TabIndex = 11
        Me.btnEdit.Text = "ثبت تغییرات"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 402)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(117, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "انصراف"
        '
        'txtRefNo
        '
        Me.txtRefNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRefNo.EditValue = ""
        Me.txtRefNo.Location = New System.Drawing.Point(13, 299)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtRefNo.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRefNo.Size = New System.Drawing.Size(255, 20)
        Me.txtRefNo.StyleController = Me.LayoutControl1
        Me.txtRefNo.TabIndex = 59
        Me.txtRefNo.Visible = False
        '
        'cmbSrcAccount
        '
        Me.cmbSrcAccount.Location = New System.Drawing.Point(13, 102)
        Me.cmbSrcAccount.Name = "cmbSrcAccount"
        Me.cmbSrcAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSrcAccount.Properties.Sorted = True
        Me.cmbSrcAccount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbSrcAccount.Size = New System.Drawing.Size(255, 20)
        Me.cmbSrcAccount.StyleController = Me.LayoutControl1
        Me.cmbSrcAccount.TabIndex = 6
        '
        'rdrgrpPayKind
        '
        Me.rdrgrpPayKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdrgrpPayKind.Location = New System.Drawing.Point(13, 150)
        Me.rdrgrpPayKind.Name = "rdrgrpPayKind"
        Me.rdrgrpPayKind.Properties.Appearance.Options.UseTextOptions = True
        Me.rdrgrpPayKind.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.rdrgrpPayKind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "نقدا"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Byte), "چک"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Byte), "حواله", False), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Byte), "کارت به کارت")})
        Me.rdrgrpPayKind.Size = New System.Drawing.Size(255, 145)
        Me.rdrgrpPayKind.StyleController = Me.LayoutControl1
        Me.rdrgrpPayKind.TabIndex = 7
        '
        'PersianDatePickerTransferDate
        '
        Me.PersianDatePickerTransferDate.EnterMoveNextControl = False
        Me.PersianDatePickerTransferDate.LoadEmpty = False
        Me.PersianDatePickerTransferDate.Location = New System.Drawing.Point(12, 12)
        Me.PersianDatePickerTransferDate.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerTransferDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerTransferDate.MinimumSize = New System.Drawing.Size(118, 30)
        Me.PersianDatePickerTransferDate.Name = "PersianDatePickerTransferDate"
        Me.PersianDatePickerTransferDate.ReadOnly = False
        Me.PersianDatePickerTransferDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerTransferDate.Serial = "1391/1/1"
        Me.PersianDatePickerTransferDate.Size = New System.Drawing.Size(257, 30)
        Me.PersianDatePickerTransferDate.TabIndex = 3
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.EmptySpaceItem1, Me.LayoutControlItem11, Me.LayoutControlGroup2, Me.LayoutControlGroup3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(349, 452)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.PersianDatePickerTransferDate
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(329, 34)
        Me.LayoutControlItem1.Text = "تاریخ انتقال"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(65, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnClose
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 390)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(121, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnEdit
        Me.LayoutControlItem7.Location = New System.Drawing.Point(188, 390)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(141, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(121, 390)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(67, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem11.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem11.Control = Me.CalcEditMoney
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(329, 32)
        Me.LayoutControlItem11.Text = "مبلغ"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(65, 13)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem3, Me.LayoutControlItem2, Me.LayoutControlItem9})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 66)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(329, 246)
        Me.LayoutControlGroup2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 5, 0)
        Me.LayoutControlGroup2.Text = "حساب مبدا"
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.txtRefNo
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 197)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(327, 24)
        Me.LayoutControlItem4.Text = "شماره مرجع"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(65, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.rdrgrpPayKind
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(327, 149)
        Me.LayoutControlItem3.Text = "نحوه پرداخت"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(65, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.cmbSrcAccount
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(327, 24)
        Me.LayoutControlItem2.Text = "حساب"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(65, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem9.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem9.Control = Me.MemoExEditSrc
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(327, 24)
        Me.LayoutControlItem9.Text = "شرح"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(65, 13)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem8, Me.LayoutControlItem10})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 312)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(329, 78)
        Me.LayoutControlGroup3.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 5, 5)
        Me.LayoutControlGroup3.Text = "حساب مقصد"
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem8.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem8.Control = Me.cmbTargetAccount
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(327, 24)
        Me.LayoutControlItem8.Text = "حساب"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(65, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem10.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem10.Control = Me.MemoExEditTarget
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(327, 24)
        Me.LayoutControlItem10.Text = "شرح"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(65, 13)
        '
        'optAccountTransferEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(349, 452)
        Me.Controls.Add(Me.LayoutControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optAccountTransferEdit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ویرایش انتقالات"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.CalcEditMoney.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditTarget.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditSrc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTargetAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSrcAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdrgrpPayKind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PersianDatePickerTransferDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rdrgrpPayKind As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbSrcAccount As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtRefNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents cmbTargetAccount As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoExEditSrc As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoExEditTarget As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditMoney As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
End Class
