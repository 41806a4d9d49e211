' Designer-side partial of a DevExpress XtraForm. It declares WithEvents fields for layout items,
' a bar manager with its dock controls, a popup menu with export and print-grid items, a print
' drop-down button and a save-file dialog. It releases its components container when disposed, and
' it exposes public preselection fields whose initial values stand unless something assigns them.
Imports Zenrerix.Core.Access
Imports DevExpress.XtraCharts
Imports Zenrerix.DALAccess
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports Zenrerix.Core
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccessDBSpecific
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptDues
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose (disposing is True), and only when
        ' it exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, after the container has been released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItemExport2Excel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DropDownButtonPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' String preselections start as an empty string rather than Nothing, so a blank test needs no
    ''' null check.
    ''' </summary>
    Public preSelectedMonth As String = ""
    Public preSelectedPaidDateStart As String = ""
    Public preSelectedPaidDateFinish As String = ""
    Public preSelectedPaidStatus As Zenrerix.Core.PayStatus = Zenrerix.Core.PayStatus.None
    ''' <summary>
    ''' Both lists are created with the instance, so they start empty rather than Nothing.
    ''' </summary>
    Public preSelectedDuesTypes As List(Of Integer) = New List(Of Integer)
    Public preSelectedDuesKinds As List(Of Integer) = New List(Of Integer)
    Public preSelectedGroup As Integer = 0
    Public preSelectedDateStart As String = ""
    Public preSelectedDateFinish As String = ""
    Public TurnChequeOn As Boolean = False
    ''' <summary>
    ''' Unlike the pay status, which defaults to None, the cheque filter starts at
    ''' OnlyActualCheques.
    ''' </summary>
    Public chequeStatus As Zenrerix.Core.ChequeStatus = Zenrerix.Core.ChequeStatus.OnlyActualCheques

    ''' <summary>
    ''' The field initializers above run before this body, so their defaults are already set when
    ''' InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
