' Declares this form's state fields, builds the form through the designer's InitializeComponent,
' and releases the designer component container when the form is disposed.
Imports System.ComponentModel
Imports Zenrerix.Core
Partial Public Class rptSavabeghDaryaft
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Starts True, so code reading it can tell loading is still in progress.
    ''' </summary>
    Dim IsLoading As Boolean = True
    Public month As String = ""
    Public durationstart As String = ""
    Public durationEnd As String = ""
    Public preselectedperson As Integer = 0
    Public preselectedaccount As Integer = 0
    Public chequeStatus As ChequeStatus = ChequeStatus.None
    Public SearchAtLoad As Boolean = False

    Private UnknownPayerId As Object = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on explicit disposal, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
