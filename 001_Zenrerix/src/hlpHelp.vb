''' <summary>
''' Form whose shown code only closes it when SimpleButton2 is clicked.
''' </summary>
Public Class hlpHelp

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

End Class
