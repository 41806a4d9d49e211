Imports System.Windows.Forms

''' <summary>
''' Answers the message boxes that a form shows while an action runs, as a user would, and tells
''' how many it answered.
''' </summary>
Public NotInheritable Class Dialogs

    Public Shared Function Answer(ByVal result As DialogResult, ByVal action As Action) As Integer
        Dim answered As Integer = 0
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().FullName.Contains("MessageBox")).ToList()
                                       answered += 1
                                       box.DialogResult = result
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return answered
    End Function

End Class
