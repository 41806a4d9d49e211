''' <summary>
''' A modal dialog for entering one Persian date against a cheque. When Vosool is True, Load
''' pre-fills any date already stored for ChequeID and Save writes the entered date through
''' ReceivedCheques.SetRecAmountDate. Otherwise the dialog relabels itself, and Save passes the date
''' to Payments.CancelPayment for RecId. Callers set these public fields before showing the form,
''' because Load reads them.
''' </summary>
Public Class optReceivedChequesSetChequePayReturnDate
    Public Vosool As Boolean = True
    ''' <summary>
    ''' RecId is used only in the Vosool False branch and ChequeID only in the True branch, so each
    ''' may stay at -1 in the other mode.
    ''' </summary>
    Public RecId As Integer = -1
    Public ChequeID As Integer = -1

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            If Vosool Then
                Core.Access.ReceivedCheques.SetRecAmountDate(ChequeID, PersianDatePicker1.PersianText.Text, A.k.UserId,
                                                             DBCon.ConnectionString)
            Else
                Core.Access.Payments.CancelPayment(RecId, PersianDatePicker1.PersianText.Text, A.k.UserId, DBCon.ConnectionString)
            End If

            ' OK is set only when the data call returns without throwing; on failure the dialog
            ' stays open for another try.
            DialogResult = Windows.Forms.DialogResult.OK
            Close()
        Catch ex As Exception
            ' The exception message is compared to one exact validation text, which is shown as
            ' information; any other error is shown with an error icon.
            If ex.Message = "تاريخ وصول چک بايستي قبل از تاريخ سررسيد چک باشد" Then
                Dim dg =
                        DevExpress.XtraEditors.XtraMessageBox.Show(
                            "تاريخ وصول چک بايستي قبل از تاريخ سررسيد چک باشد", "توجه",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try
    End Sub

    Private Sub optReceivedChequesSetChequePayReturnDate_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Vosool = False Then
            lciLabel.Text = "تاريخ بازگشت"
            Text = "ثبت تاريخ بازگشت چک"
        Else
            Dim recentity = Core.Access.ReceivedCheques.GetReceivedChequeEntity(ChequeID, DBCon.ConnectionString)
            ' A stored empty date leaves the picker at its default value.
            If recentity.RecAmountDate.Length > 0 Then
                PersianDatePicker1.PersianText.Text = recentity.RecAmountDate
            End If
        End If
    End Sub
End Class
