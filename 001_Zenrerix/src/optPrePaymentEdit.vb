' A dialog that edits one existing prepayment record. On load it fills the account combo, fetches
' the record by PrePaymentId, and shows its date, account and description. The edit button copies
' the edited values back into that same fetched object and saves it. The caller must set
' PrePaymentId before the form loads. Both handlers show any exception in a message box instead of
' rethrowing.
Imports Zenrerix.Core

Public Class optPrePaymentEdit

    ''' <summary>
    ''' آی دی وام
    ''' </summary>
    Public PrePaymentId As Int32 = -1

    ''' <summary>
    ''' وام
    ''' </summary>
    Private _prePayment As Zenrerix.Core.Access.PrePayment

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        Try
            _prePayment.PaymentDate = PersianDatePickerLoanDate.PersianText.Text
            _prePayment.Description = MemoExEdit.Text

            _prePayment.AccountId = CInt(cmbAccount.EditValue)

            ' Saves the object fetched at load, so fields the form does not show keep their loaded
            ' values.
            Access.PrePayments.Edit(_prePayment, A.k.UserId, General.SysConfig.ConnectionString)

            ' OK is set only after a successful save; on an exception the dialog stays open.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(zenrerix_Resources.Utility_ErrorMessageFormat, zenrerix_Resources.Utility_ErrorText, ex.Message), zenrerix_Resources.Utility_ErrorCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub optPrePaymentEdit_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            cmbAccount.Properties.Items.Clear()
            Dim _accounts As List(Of Core.Access.Account) = Core.Access.Accounts.GetAccounts(General.SysConfig.ConnectionString, False)

            For i As Int32 = 0 To _accounts.Count - 1

                ' Each item displays the account name but holds its Id as the value, which is what
                ' EditValue selects and returns.
                Dim accs As New DevExpress.XtraEditors.Controls.ImageComboBoxItem() With {.Description = _accounts(i).Name, .Value = _accounts(i).Id}
                cmbAccount.Properties.Items.Add(accs)

            Next

            ' Fetched after the combo is filled so that assigning AccountId can match an existing
            ' item.
            _prePayment = Access.PrePayments.Get(PrePaymentId, General.SysConfig.ConnectionString)

            PersianDatePickerLoanDate.PersianText.Text = _prePayment.PaymentDate

            cmbAccount.EditValue = _prePayment.AccountId

            MemoExEdit.Text = _prePayment.Description
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(zenrerix_Resources.Utility_ErrorMessageFormat, zenrerix_Resources.Utility_ErrorText, ex.Message), zenrerix_Resources.Utility_ErrorCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
