' Partial designer half of a DevExpress form that holds the editors for an issued-cheques filter:
' a Vosool date period with from/to Persian date pickers, toggles, an account picker, and list and
' related-costs buttons. It also exposes public filter fields with defaults, and the constructor
' builds the controls through InitializeComponent.
Option Explicit On
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports Zenrerix.Core.Common
Imports Zenrerix.DALAccess


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class optIssuedCheques
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each editor is paired with its own layout item that places it in the form's layout control.
    ''' </summary>
    Friend WithEvents cmbVosoolDatePeriod As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerVosoolDateFrom As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciVosoolDateFrom As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerVosoolDateTo As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciVosoolDateTo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsWithNotVosooled As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnRelatedCosts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colCostDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tsWithAccountTransfer As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbAccounts As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem

    Dim IsInitialized As Boolean = False
    Dim dt As DataTable

    'filters
    Public CheckDateDurationstart As String = ""
    ''' <summary>
    ''' Date bounds are kept as strings and default to empty, while the two flags and AccountId
    ''' start at True, False and 0.
    ''' </summary>
    Public CheckDateDurationEnd As String = ""
    Public PayDateDurationstart As String = ""
    Public PayDateDurationEnd As String = ""
    Public WithNotVosooled As Boolean = True
    Public VosoolDateDurationstart As String = ""
    Public VosoolDateDurationEnd As String = ""
    Public WithAccountTransfer As Boolean = False
    Public AccountId As Integer = 0

    ''' <summary>
    ''' InitializeComponent must run first so that every WithEvents control above exists before any
    ''' event handler or caller touches it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer added no container-hosted components, so the
        ' check avoids disposing a null reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub
End Class
