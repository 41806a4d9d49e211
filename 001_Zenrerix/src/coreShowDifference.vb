''' <summary>
''' Closes this window when its close button is clicked, nothing more.
''' </summary>
Public Class coreShowDifference
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
