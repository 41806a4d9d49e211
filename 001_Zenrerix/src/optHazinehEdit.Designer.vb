<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optHazinehEdit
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
        Me.lblCostKind = New DevExpress.XtraEditors.LabelControl()
        Me.CostKindSelector1 = New Zenrerix.CostKindSelector()
        Me.lblGroup = New DevExpress.XtraEditors.LabelControl()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.lblCostValue = New DevExpress.XtraEditors.LabelControl()
        Me.CalcEditCostValue = New DevExpress.XtraEditors.CalcEdit()
        Me.lblCostDate = New DevExpress.XtraEditors.LabelControl()
        Me.PersianDatePickerCostDate = New PersianDatePicker.PersianDatePicker()
        Me.lblCostStartPeriod = New DevExpress.XtraEditors.LabelControl()
        Me.PersianDatePickerCostStartPeriod = New PersianDatePicker.PersianDatePicker()
        Me.lblCostEndPeriod = New DevExpress.XtraEditors.LabelControl()
        Me.PersianDatePickerCostEndPeriod = New PersianDatePicker.PersianDatePicker()
        Me.lblGroupUsage = New DevExpress.XtraEditors.LabelControl()
        Me.txtGroupUsage = New DevExpress.XtraEditors.TextEdit()
        Me.lblSubscription = New DevExpress.XtraEditors.LabelControl()
        Me.CalcEditSubscription = New DevExpress.XtraEditors.CalcEdit()
        Me.lblContractor = New DevExpress.XtraEditors.LabelControl()
        Me.ContractorSelector1 = New Zenrerix.ContractorSelector()
        Me.lblExpenseComment = New DevExpress.XtraEditors.LabelControl()
        Me.MemoExEditExpenseComment = New DevExpress.XtraEditors.MemoExEdit()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupUsage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditSubscription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoExEditExpenseComment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCostKind
        '
        Me.lblCostKind.Location = New System.Drawing.Point(440, 16)
        Me.lblCostKind.Name = "lblCostKind"
        Me.lblCostKind.Size = New System.Drawing.Size(90, 16)
        Me.lblCostKind.TabIndex = 0
        Me.lblCostKind.Text = "نوع هزینه:"
        '
        'CostKindSelector1
        '
        Me.CostKindSelector1.EditValue = 0
        Me.CostKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.CostKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CostKindSelector1.Location = New System.Drawing.Point(12, 12)
        Me.CostKindSelector1.Name = "CostKindSelector1"
        Me.CostKindSelector1.Size = New System.Drawing.Size(420, 28)
        Me.CostKindSelector1.TabIndex = 1
        '
        'lblGroup
        '
        Me.lblGroup.Location = New System.Drawing.Point(440, 54)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Size = New System.Drawing.Size(90, 16)
        Me.lblGroup.TabIndex = 2
        Me.lblGroup.Text = "گروه:"
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.GroupSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupSelector1.Location = New System.Drawing.Point(12, 50)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.Size = New System.Drawing.Size(420, 28)
        Me.GroupSelector1.TabIndex = 3
        '
        'lblCostValue
        '
        Me.lblCostValue.Location = New System.Drawing.Point(440, 92)
        Me.lblCostValue.Name = "lblCostValue"
        Me.lblCostValue.Size = New System.Drawing.Size(90, 16)
        Me.lblCostValue.TabIndex = 4
        Me.lblCostValue.Text = "مبلغ هزینه:"
        '
        'CalcEditCostValue
        '
        Me.CalcEditCostValue.Location = New System.Drawing.Point(12, 88)
        Me.CalcEditCostValue.Name = "CalcEditCostValue"
        Me.CalcEditCostValue.Size = New System.Drawing.Size(420, 22)
        Me.CalcEditCostValue.TabIndex = 5
        '
        'lblCostDate
        '
        Me.lblCostDate.Location = New System.Drawing.Point(440, 124)
        Me.lblCostDate.Name = "lblCostDate"
        Me.lblCostDate.Size = New System.Drawing.Size(90, 16)
        Me.lblCostDate.TabIndex = 6
        Me.lblCostDate.Text = "تاریخ هزینه:"
        '
        'PersianDatePickerCostDate
        '
        Me.PersianDatePickerCostDate.LoadEmpty = True
        Me.PersianDatePickerCostDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerCostDate.Location = New System.Drawing.Point(12, 120)
        Me.PersianDatePickerCostDate.Name = "PersianDatePickerCostDate"
        Me.PersianDatePickerCostDate.Size = New System.Drawing.Size(420, 30)
        Me.PersianDatePickerCostDate.TabIndex = 7
        '
        'lblCostStartPeriod
        '
        Me.lblCostStartPeriod.Location = New System.Drawing.Point(440, 164)
        Me.lblCostStartPeriod.Name = "lblCostStartPeriod"
        Me.lblCostStartPeriod.Size = New System.Drawing.Size(90, 16)
        Me.lblCostStartPeriod.TabIndex = 8
        Me.lblCostStartPeriod.Text = "از تاریخ دوره:"
        '
        'PersianDatePickerCostStartPeriod
        '
        Me.PersianDatePickerCostStartPeriod.LoadEmpty = True
        Me.PersianDatePickerCostStartPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerCostStartPeriod.Location = New System.Drawing.Point(12, 160)
        Me.PersianDatePickerCostStartPeriod.Name = "PersianDatePickerCostStartPeriod"
        Me.PersianDatePickerCostStartPeriod.Size = New System.Drawing.Size(420, 30)
        Me.PersianDatePickerCostStartPeriod.TabIndex = 9
        '
        'lblCostEndPeriod
        '
        Me.lblCostEndPeriod.Location = New System.Drawing.Point(440, 204)
        Me.lblCostEndPeriod.Name = "lblCostEndPeriod"
        Me.lblCostEndPeriod.Size = New System.Drawing.Size(90, 16)
        Me.lblCostEndPeriod.TabIndex = 10
        Me.lblCostEndPeriod.Text = "تا تاریخ دوره:"
        '
        'PersianDatePickerCostEndPeriod
        '
        Me.PersianDatePickerCostEndPeriod.LoadEmpty = True
        Me.PersianDatePickerCostEndPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerCostEndPeriod.Location = New System.Drawing.Point(12, 200)
        Me.PersianDatePickerCostEndPeriod.Name = "PersianDatePickerCostEndPeriod"
        Me.PersianDatePickerCostEndPeriod.Size = New System.Drawing.Size(420, 30)
        Me.PersianDatePickerCostEndPeriod.TabIndex = 11
        '
        'lblGroupUsage
        '
        Me.lblGroupUsage.Location = New System.Drawing.Point(440, 244)
        Me.lblGroupUsage.Name = "lblGroupUsage"
        Me.lblGroupUsage.Size = New System.Drawing.Size(90, 16)
        Me.lblGroupUsage.TabIndex = 12
        Me.lblGroupUsage.Text = "مصرف گروه:"
        '
        'txtGroupUsage
        '
        Me.txtGroupUsage.Location = New System.Drawing.Point(12, 240)
        Me.txtGroupUsage.Name = "txtGroupUsage"
        Me.txtGroupUsage.Size = New System.Drawing.Size(420, 22)
        Me.txtGroupUsage.TabIndex = 13
        '
        'lblSubscription
        '
        Me.lblSubscription.Location = New System.Drawing.Point(440, 276)
        Me.lblSubscription.Name = "lblSubscription"
        Me.lblSubscription.Size = New System.Drawing.Size(90, 16)
        Me.lblSubscription.TabIndex = 14
        Me.lblSubscription.Text = "آبونمان:"
        '
        'CalcEditSubscription
        '
        Me.CalcEditSubscription.Location = New System.Drawing.Point(12, 272)
        Me.CalcEditSubscription.Name = "CalcEditSubscription"
        Me.CalcEditSubscription.Size = New System.Drawing.Size(420, 22)
        Me.CalcEditSubscription.TabIndex = 15
        '
        'lblContractor
        '
        Me.lblContractor.Location = New System.Drawing.Point(440, 308)
        Me.lblContractor.Name = "lblContractor"
        Me.lblContractor.Size = New System.Drawing.Size(90, 16)
        Me.lblContractor.TabIndex = 16
        Me.lblContractor.Text = "پیمانکار:"
        '
        'ContractorSelector1
        '
        Me.ContractorSelector1.EditValue = 0
        Me.ContractorSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.ContractorSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContractorSelector1.Location = New System.Drawing.Point(12, 304)
        Me.ContractorSelector1.Name = "ContractorSelector1"
        Me.ContractorSelector1.Size = New System.Drawing.Size(420, 28)
        Me.ContractorSelector1.TabIndex = 17
        '
        'lblExpenseComment
        '
        Me.lblExpenseComment.Location = New System.Drawing.Point(440, 346)
        Me.lblExpenseComment.Name = "lblExpenseComment"
        Me.lblExpenseComment.Size = New System.Drawing.Size(90, 16)
        Me.lblExpenseComment.TabIndex = 18
        Me.lblExpenseComment.Text = "شرح:"
        '
        'MemoExEditExpenseComment
        '
        Me.MemoExEditExpenseComment.Location = New System.Drawing.Point(12, 342)
        Me.MemoExEditExpenseComment.Name = "MemoExEditExpenseComment"
        Me.MemoExEditExpenseComment.Size = New System.Drawing.Size(420, 22)
        Me.MemoExEditExpenseComment.TabIndex = 19
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(118, 380)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 30)
        Me.btnSave.TabIndex = 20
        Me.btnSave.Text = "ذخیره"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(12, 380)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 30)
        Me.btnCancel.TabIndex = 21
        Me.btnCancel.Text = "انصراف"
        '
        'optHazinehEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(540, 422)
        Me.Controls.Add(Me.lblCostKind)
        Me.Controls.Add(Me.CostKindSelector1)
        Me.Controls.Add(Me.lblGroup)
        Me.Controls.Add(Me.GroupSelector1)
        Me.Controls.Add(Me.lblCostValue)
        Me.Controls.Add(Me.CalcEditCostValue)
        Me.Controls.Add(Me.lblCostDate)
        Me.Controls.Add(Me.PersianDatePickerCostDate)
        Me.Controls.Add(Me.lblCostStartPeriod)
        Me.Controls.Add(Me.PersianDatePickerCostStartPeriod)
        Me.Controls.Add(Me.lblCostEndPeriod)
        Me.Controls.Add(Me.PersianDatePickerCostEndPeriod)
        Me.Controls.Add(Me.lblGroupUsage)
        Me.Controls.Add(Me.txtGroupUsage)
        Me.Controls.Add(Me.lblSubscription)
        Me.Controls.Add(Me.CalcEditSubscription)
        Me.Controls.Add(Me.lblContractor)
        Me.Controls.Add(Me.ContractorSelector1)
        Me.Controls.Add(Me.lblExpenseComment)
        Me.Controls.Add(Me.MemoExEditExpenseComment)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optHazinehEdit"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ویرایش هزینه"
        CType(Me.CalcEditCostValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupUsage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditSubscription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoExEditExpenseComment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCostKind As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CostKindSelector1 As Zenrerix.CostKindSelector
    Friend WithEvents lblGroup As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupSelector1 As Zenrerix.GroupSelector
    Friend WithEvents lblCostValue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEditCostValue As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblCostDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PersianDatePickerCostDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents lblCostStartPeriod As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PersianDatePickerCostStartPeriod As PersianDatePicker.PersianDatePicker
    Friend WithEvents lblCostEndPeriod As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PersianDatePickerCostEndPeriod As PersianDatePicker.PersianDatePicker
    Friend WithEvents lblGroupUsage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGroupUsage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSubscription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEditSubscription As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblContractor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContractorSelector1 As Zenrerix.ContractorSelector
    Friend WithEvents lblExpenseComment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MemoExEditExpenseComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
