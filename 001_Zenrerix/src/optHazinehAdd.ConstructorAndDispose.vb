' Creates the form's controls on construction and, on disposal, frees the designer component
' container before the base form cleans up.
Partial Public Class optHazinehAdd
    Inherits DevExpress.XtraEditors.XtraForm

    Private DialogSuccess As Boolean = False
    Private SetDefaultState As Boolean = True
    Private Mojodi As Double = 0.0R

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Runs only on explicit disposal; finalizer calls pass False and skip the managed cleanup.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
