<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptSavabeghDaryaft
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control field reachable from any code in the same assembly. WithEvents
    ''' lets handlers bind to it with Handles clauses, and those handlers move automatically if the
    ''' field is reassigned.
    ''' </summary>
    Friend WithEvents rdgrpChequeDateType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lciChequeDateType As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' An ImageComboBoxEdit item pairs a stored value with a display description and an optional
    ''' image index.
    ''' </summary>
    Friend WithEvents cmbAccounts As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbKeywords As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' MemoExEdit shows a single-line box and opens a popup for editing multi-line text.
    ''' </summary>
    Friend WithEvents MemoExEditSMSText As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' ButtonEdit is a text editor with embedded buttons that raise ButtonClick rather than Click.
    ''' </summary>
    Friend WithEvents btnPattern As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnGetForPattern As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lcgSendSMS As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' AutoHideContainer holds dock panels collapsed against a form edge until they are shown.
    ''' </summary>
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents btnSendSMS As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciSendSMS As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Only when ShowDialog returns DialogResult.OK does FileName hold the path the user picked.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    ''' <summary>
    ''' DropDownButton can open a popup from its arrow part through its DropDownControl property.
    ''' </summary>
    Friend WithEvents DropDownButtonPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItemPrintList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExport2Excel As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' ToggleSwitch exposes its state as the Boolean IsOn property.
    ''' </summary>
    Friend WithEvents tsPrintEachDuesKindAsOneRecord As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnMoreInfo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Dim at class level makes this field Private. It starts as False.
    ''' </summary>
    Dim EnteredByUser As Boolean

    ''' <summary>
    ''' Declared As Object, so it can hold an instance of any type, and members must be reached
    ''' through a cast or late binding.
    ''' </summary>
    Private currentObject As Object

End Class
