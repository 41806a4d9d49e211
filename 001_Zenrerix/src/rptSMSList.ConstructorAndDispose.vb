' Holds a shared string grid for the form, builds the form's controls on construction, and
' releases its component container on disposal.
Partial Public Class rptSMSList
    Inherits DevExpress.XtraEditors.XtraForm

#Region "The Form Shared Stuff"

    ''' <summary>
    ''' Bounds are inclusive: twelve columns (0 to 11) and rows 0 through A.l.UnitCount + 1.
    ''' </summary>
    Public items(A.l.UnitCount + 1, 11) As String
    Private initialFlag As Boolean = True

#Region "constructor and destructor"
    Sub New()
        Me.InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal, not from a finalizer, and only when
        ' a container exists.
        If disposing AndAlso (Not components Is Nothing) Then
            components.Dispose()
        End If
        ' The base form is disposed on every call, whichever branch ran above.
        MyBase.Dispose(disposing)
    End Sub
#End Region

#End Region
End Class
