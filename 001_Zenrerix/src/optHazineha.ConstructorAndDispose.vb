Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess

Partial Public Class optHazineha

    Inherits DevExpress.XtraEditors.XtraForm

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
