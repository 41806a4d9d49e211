Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess

Partial Public Class optHazineha

    Inherits DevExpress.XtraEditors.XtraForm

    Private nii As System.ComponentModel.IContainer

    Dim nmu As New DataTable
    Dim nmv As Boolean = True

    Public Sub New()
        nmw()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Managed components are disposed only when disposing is True, and only if nii holds a
            ' container.
            If Not (nii Is Nothing) Then
                nii.Dispose()
            End If
        End If
        ' Base cleanup runs on both paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
