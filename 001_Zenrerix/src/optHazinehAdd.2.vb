Partial Public Class optHazinehAdd
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private hqt As System.ComponentModel.IContainer

    Private hvd As Boolean = False
    Private hve As Boolean = True
    Private hvf As Double = 0.0R

    Public Sub New()
        hvg()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, never from the finalizer path.
        If disposing AndAlso hqt IsNot Nothing Then
            hqt.Dispose()
        End If
        ' Base cleanup runs in both cases.
        MyBase.Dispose(disposing)
    End Sub

End Class
