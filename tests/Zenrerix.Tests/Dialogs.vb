Imports System.Windows.Forms

''' <summary>
''' Answers the modal windows (message boxes, dialogs) a form opens while a test presses its
''' buttons, as the user would.
''' </summary>
Public NotInheritable Class Dialogs

    ''' <summary>
    ''' Runs the work; each modal window it opens is handed to reply (by default closed with OK),
    ''' after the timer's tick, so the windows the reply opens are answered too. Gives the captions
    ''' of the windows answered, in order.
    ''' </summary>
    Public Shared Function Answer(ByVal work As Action, Optional ByVal reply As Action(Of Form) = Nothing) As List(Of String)
        Dim captions As New List(Of String), answered As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each window As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible AndAlso answered.Add(f)).ToArray()
                                           captions.Add(window.Text)
                                           If reply Is Nothing Then window.DialogResult = DialogResult.OK Else window.BeginInvoke(reply, window)
                                       Next
                                   End Sub
            timer.Start()
            work()
        End Using
        Return captions
    End Function

    ''' <summary>
    ''' Runs the action, answering each modal window it opens with the given result; gives how many.
    ''' </summary>
    Public Shared Function Answer(ByVal result As DialogResult, ByVal action As Action) As Integer
        Return Answer(action, Sub(window) window.DialogResult = result).Count
    End Function

End Class
