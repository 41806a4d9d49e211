Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess

Partial Public Class optHazineha

    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The costs the grid shows (dt), which a save reads back.
    ''' </summary>
    Private Property _costs As DataTable
        Get
            Return dt
        End Get
        Set(ByVal value As DataTable)
            dt = value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Managed components are disposed only when disposing is True, and only if components
            ' holds a container.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Base cleanup runs on both paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
