<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class optProjectsAdd
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PersianDatePickerStartDate = New PersianDatePicker.PersianDatePicker()
        Me.MemoExEditDescription = New DevExpress.XtraEditors.MemoExEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInsertIssuedCheque = New DevExpress.XtraEditors.SimpleButton()
        Me.CalcEditBudget = New DevExpress.XtraEditors.CalcEdit()
        Me.PersianDatePickerConfirmedDate = New PersianDatePicker.PersianDatePicker()
        Me.txtProjectName = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.DxValidationProvider2 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.MemoExEditDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditBudget.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjectName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerStartDate)
        Me.LayoutControl1.Controls.Add(Me.MemoExEditDescription)
        Me.LayoutControl1.Controls.Add(Me.btnCancel)
        Me.LayoutControl1.Controls.Add(Me.btnInsertIssuedCheque)
        Me.LayoutControl1.Controls.Add(Me.CalcEditBudget)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerConfirmedDate)
        Me.LayoutControl1.Controls.Add(Me.txtProjectName)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(396, 225)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PersianDatePickerStartDate
        '
        Me.PersianDatePickerStartDate.EnterMoveNextControl = False
        Me.PersianDatePickerStartDate.LoadEmpty = True
        Me.PersianDatePickerStartDate.Location = New System.Drawing.Point(12, 94)
        Me.PersianDatePickerStartDate.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePickerStartDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerStartDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerStartDate.Name = "PersianDatePickerStartDate"
        Me.PersianDatePickerStartDate.ReadOnly = False
        Me.PersianDatePickerStartDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerStartDate.Serial = "ltr"
        Me.PersianDatePickerStartDate.Size = New System.Drawing.Size(275, 30)
        Me.PersianDatePickerStartDate.TabIndex = 70
        '
        'MemoExEditDescription
        '
        Me.MemoExEditDescription.Location = New System.Drawing.Point(12, 128)
        Me.MemoExEditDescription.Name = "MemoExEditDescription"
        Me.MemoExEditDescription.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MemoExEditDescription.Properties.ShowIcon = False
        Me.MemoExEditDescription.Size = New System.Drawing.Size(275, 20)
        Me.MemoExEditDescription.StyleController = Me.LayoutControl1
        Me.MemoExEditDescription.TabIndex = 85
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(12, 166)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(138, 47)
        Me.btnCancel.StyleController = Me.LayoutControl1
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "انصراف"
        '
        'btnInsertIssuedCheque
        '
        Me.btnInsertIssuedCheque.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnInsertIssuedCheque.Location = New System.Drawing.Point(240, 166)
        Me.btnInsertIssuedCheque.Name = "btnInsertIssuedCheque"
        Me.btnInsertIssuedCheque.Size = New System.Drawing.Size(144, 47)
        Me.btnInsertIssuedCheque.StyleController = Me.LayoutControl1
        Me.btnInsertIssuedCheque.TabIndex = 8
        Me.btnInsertIssuedCheque.Text = "درج"
        '
        'CalcEditBudget
        '
        Me.CalcEditBudget.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalcEditBudget.Location = New System.Drawing.Point(12, 70)
        Me.CalcEditBudget.Name = "CalcEditBudget"
        Me.CalcEditBudget.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditBudget.Properties.Mask.EditMask = "n0"
        Me.CalcEditBudget.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalcEditBudget.Properties.MaxLength = 12
        Me.CalcEditBudget.Size = New System.Drawing.Size(275, 20)
        Me.CalcEditBudget.StyleController = Me.LayoutControl1
        Me.CalcEditBudget.TabIndex = 6
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "الزامی"
        Me.DxValidationProvider2.SetValidationRule(Me.CalcEditBudget, ConditionValidationRule1)
        '
        'PersianDatePickerConfirmedDate
        '
        Me.PersianDatePickerConfirmedDate.EnterMoveNextControl = False
        Me.PersianDatePickerConfirmedDate.LoadEmpty = False
        Me.PersianDatePickerConfirmedDate.Location = New System.Drawing.Point(12, 36)
        Me.PersianDatePickerConfirmedDate.Margin = New System.Windows.Forms.Padding(4)
        Me.PersianDatePickerConfirmedDate.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerConfirmedDate.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePickerConfirmedDate.Name = "PersianDatePickerConfirmedDate"
        Me.PersianDatePickerConfirmedDate.ReadOnly = False
        Me.PersianDatePickerConfirmedDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerConfirmedDate.Serial = "ltr"
        Me.PersianDatePickerConfirmedDate.Size = New System.Drawing.Size(275, 30)
        Me.PersianDatePickerConfirmedDate.TabIndex = 69
        '
        'txtProjectName
        '
        Me.txtProjectName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtProjectName.EditValue = ""
        Me.txtProjectName.Location = New System.Drawing.Point(12, 12)
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.txtProjectName.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtProjectName.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.txtProjectName.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtProjectName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtProjectName.Size = New System.Drawing.Size(275, 20)
        Me.txtProjectName.StyleController = Me.LayoutControl1
        Me.txtProjectName.TabIndex = 68
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "الزامی"
        Me.DxValidationProvider2.SetValidationRule(Me.txtProjectName, ConditionValidationRule2)
        Me.txtProjectName.Visible = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem1, Me.LayoutControlItem7, Me.EmptySpaceItem2, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(396, 225)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.txtProjectName
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(376, 24)
        Me.LayoutControlItem2.Text = "نام پروژه"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.PersianDatePickerConfirmedDate
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(376, 34)
        Me.LayoutControlItem3.Text = "تاریخ تصویب"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.CalcEditBudget
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 58)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(376, 24)
        Me.LayoutControlItem4.Text = "بودجه"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnInsertIssuedCheque
        Me.LayoutControlItem5.Location = New System.Drawing.Point(228, 154)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(54, 26)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(148, 51)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnCancel
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 154)
        Me.LayoutControlItem6.MinSize = New System.Drawing.Size(46, 26)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(142, 51)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.MemoExEditDescription
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 116)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(376, 24)
        Me.LayoutControlItem1.Text = "توضیحات"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem7.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem7.Control = Me.PersianDatePickerStartDate
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 82)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(376, 34)
        Me.LayoutControlItem7.Text = "تاریخ شروع پروژه"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(94, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(142, 154)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(86, 51)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 140)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(376, 14)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'optProjectsAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(396, 225)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optProjectsAdd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تعریف پروژه"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.MemoExEditDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditBudget.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjectName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtProjectName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerConfirmedDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditBudget As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInsertIssuedCheque As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DxValidationProvider2 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents MemoExEditDescription As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerStartDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
