Imports PersianDatePicker

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optDueAdd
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

    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInsert As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CalcEditValueConst As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PersianDatePickerDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents rdgrpUnitSelection As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoExEditComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents lciComment As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbDueFor As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents lciDueFor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsRoundValue As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents txtRoundAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkAutoPay As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciAutoPay As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbAutoPayCondition As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciAutoPayCondition As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditValuePersons As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents CalcEditValueMetrazh As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents chkPersons As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMetrazh As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkConst As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DuesKindSelector1 As DuesKindSelector
    Friend WithEvents PersonSelector1 As PersonSelector
    Friend WithEvents lciPerson As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GroupSelector1 As GroupSelector
    Friend WithEvents lciGroup As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciMetrazh As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPersons As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciAmountConst As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciAmountMetrazh As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciAmountPersons As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciRoundValues As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciRoundAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents MultiUnitSelector1 As MultiUnitSelector
    Friend WithEvents lciUnits As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleSeparator1 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents txtAdditionalTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkSpecDeadline As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PersianDatePickerSpecDeadline As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciSpecDeadlineDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkNoPenalty As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents chkDuesIsPaid As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciDuesIsPaid As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents tsSendSMS As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciSendSMS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents lblSMSWillBeSent As DevExpress.XtraLayout.SimpleLabelItem
End Class
