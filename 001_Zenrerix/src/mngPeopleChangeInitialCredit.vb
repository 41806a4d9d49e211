' Dialog that changes one person's initial credit. The caller sets PersonId first; Load fetches
' the person and fills both credit boxes. If loading fails, the change button is disabled. Change
' rejects an unchanged value, otherwise saves and closes with DialogResult.Yes.
Imports Zenrerix.Core.Access
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class mngPeopleChangeInitialCredit
    ''' <summary>
    ''' Load fetches the person by this id, so the caller must set it before showing the form.
    ''' </summary>
    Public PersonId As Integer = -1

    Private Sub btnChange_Click(sender As Object, e As EventArgs) Handles btnChange.Click
        Try
            ' Compared as text, so 100 and 100.0 count as different values.
            If txtOldInitialCredit.Text = txtNewInitialCredit.Text Then
                Dim result As DialogResult = XtraMessageBox.Show("اعتبار اولیه قدیمی با جدید برابر هستند!", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            ' CDbl throws on non-numeric input, which lands in the Catch below.
            Persons.ChangeInitialCredit(Me.PersonId, CDbl(txtNewInitialCredit.Text), A.k.UserId, A.l.Connection.ConnectionString)
            Me.DialogResult = Windows.Forms.DialogResult.Yes
            Me.Close()
        Catch ex As Exception
            ' One exact message text gets its own warning; any other error shows the resource
            ' prefix followed by the message.
            Select Case ex.Message
                Case "کد ملی تکراری است!"
                    Dim result As DialogResult = XtraMessageBox.Show("دقت نمائید تمامی اعتبارات اولیه استاد تعیین نشده است!", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Case Else
                    Dim result As DialogResult = XtraMessageBox.Show(String.Format("{0}{1}", My.Resources.mngPeopleError_AddPerson, ex.Message), My.Resources.cError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Select
        End Try
    End Sub
    Private Sub mngPeopleChangeInitialCredit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim _person As Person = Persons.GetPerson(PersonId, A.l.Connection.ConnectionString)

            txtPersonName.Text = _person.Name
            txtOldInitialCredit.Text = _person.InitialCredit
            txtNewInitialCredit.Text = _person.InitialCredit
        Catch ex As Exception
            btnChange.Enabled = False
            XtraMessageBox.Show(ex.Message, My.Resources.cError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
