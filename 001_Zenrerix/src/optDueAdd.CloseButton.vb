' Closes this DevExpress form whenever its close button raises Click.
Partial Public Class optDueAdd
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
