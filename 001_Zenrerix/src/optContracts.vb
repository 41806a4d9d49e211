Partial Public Class optContracts
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Release managed components only on an explicit dispose; components stays Nothing when
        ' the designer created none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

End Class
