' Stores the form's state in a current-user registry value on closing: a fixed value when
' maximized, otherwise the width and height formatted into one string.
Imports Microsoft.Win32

Partial Public Class optGhabzCharge
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub optGhabzCharge_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) _
        Handles Me.FormClosing
        If Me.WindowState = FormWindowState.Maximized Then
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
                key.SetValue(A.i.hh(46866), A.i.hh(15789))
            End Using
        Else
            ' CreateSubKey opens the key or creates it if absent, so the first close also saves.
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
                key.SetValue(A.i.hh(46866), String.Format(A.i.hh(15808), Width, Height))
            End Using
        End If
    End Sub
End Class
