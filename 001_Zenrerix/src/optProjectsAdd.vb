' Dialog that inserts a new project from the entered fields and, on success, exposes its id
' through ProjectId and returns OK.
Imports Zenrerix.Core
Imports DevExpress.XtraEditors

Public Class optProjectsAdd

    ''' <summary>
    ''' Remains -1 unless the insert succeeds; read it only after an OK result.
    ''' </summary>
    Public ProjectId As Integer = -1

#Region "Event Handlers"

    Private Sub btnInsertIssuedCheque_Click(sender As Object, e As EventArgs) Handles btnInsertIssuedCheque.Click
        ' An empty budget becomes zero so validation and CDbl get a number.
        If IsNothing(CalcEditBudget.EditValue) Then
            CalcEditBudget.EditValue = 0
        End If

        If DxValidationProvider2.Validate Then
            Try
                ProjectId = Core.Access.Projects.Insert(txtProjectName.Text, PersianDatePickerConfirmedDate.PersianText.Text, CDbl(CalcEditBudget.Value), PersianDatePickerStartDate.PersianText.Text, MemoExEditDescription.Text, CurrentUserId, A.l.Connection.ConnectionString)
                DialogResult = Windows.Forms.DialogResult.OK
                Close()
            Catch ex As Exception
                ' On failure the dialog stays open with its input kept, allowing retry.
                XtraMessageBox.Show(String.Format(SAVE_ERROR_MESSAGE, SAVE, ex.Message), SAVE_ERROR, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

#End Region

End Class
