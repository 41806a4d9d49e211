Imports Persia
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports DevExpress.XtraEditors.Controls
Imports Zenrerix.Core
Imports DevExpress.XtraGrid.Columns
Imports Zenrerix.DALAccess
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccessDBSpecific
Partial Public Class rptHazineh
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Both lists start empty rather than Nothing, so callers can add IDs to them directly.
    ''' </summary>
    Public preSelectedCostTypes As New List(Of Integer)
    Public preSelectedCostKinds As New List(Of Integer)
    ''' <summary>
    ''' The date bounds are plain strings that default to empty, not Nothing.
    ''' </summary>
    Public CostDateFrom As String = ""
    Public CostDateTo As String = ""
    Public PaidDateFrom As String = ""
    Public PaidDateTo As String = ""
	Public SearchAtLoad As Boolean = False
	Public TurnOnCheque As Boolean = False
	''' <summary>
	''' Defaults to Passed unless a caller assigns another status.
	''' </summary>
	Public chequeStatus As ChequeStatus = ChequeStatus.Passed
    Dim _NeedSearch As Boolean = True
	Dim _isInitializing As [Boolean] = False

    ''' <summary>
    ''' Only builds the designer controls; the public fields keep their initializer defaults.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed children are released only on explicit disposal, never from the finalizer path.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        ' The base form is disposed on both the explicit and finalizer paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
