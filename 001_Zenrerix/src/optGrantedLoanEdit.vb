' Dialog for editing one granted loan. On load it fills the account list, then fetches the loan by
' LoanId and shows its date, account and description. On save it writes the edited values into the
' same loan object and stores it. The caller sets LoanId before showing the form and reads
' DialogResult to learn whether the loan was saved.
Imports DevExpress.XtraEditors

Public Class optGrantedLoanEdit
    ''' <summary>
    ''' Read once in Load, so it must be set before the form is shown; it defaults to -1.
    ''' </summary>
    Public LoanId As Integer = -1

    ''' <summary>
    ''' Fetched in Load and changed in place by btnEdit, so loan fields not shown on the form keep
    ''' their stored values.
    ''' </summary>
    Private _GrantedLoan As Core.Access.GrantedLoan

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            _GrantedLoan.LoanDate = PersianDatePickerLoanDate.PersianText.Text
            _GrantedLoan.Description = MemoExEdit.Text
            _GrantedLoan.AccountId = CInt(cmbAccount.EditValue)

            ' Saves with the current UserId; the dialog closes with OK only if this call succeeds,
            ' otherwise the error is shown and the form stays open.
            Core.Access.GrantedLoans.Edit(_GrantedLoan, UserId, gCoreDB.ConnectionString)

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub optGrantedLoanEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.cmbAccount.Properties.Items.Clear()

            Dim accounts = Core.Access.Accounts.GetAccounts(gCoreDB.ConnectionString, False)

            ' Each item's value is the account Id, so setting EditValue to a loan's AccountId
            ' selects that account's name.
            For i As Integer = 0 To accounts.Count - 1
                Dim item As New DevExpress.XtraEditors.Controls.ImageComboBoxItem With {
                    .Description = accounts(i).Name,
                    .Value = accounts(i).Id
                }

                Me.cmbAccount.Properties.Items.Add(item)
            Next

            ' The accounts are loaded before this, so the list already holds the item that
            ' EditValue selects below.
            _GrantedLoan = Core.Access.GrantedLoans.Get(LoanId, gCoreDB.ConnectionString)

            Me.PersianDatePickerLoanDate.PersianText.Text = _GrantedLoan.LoanDate
            Me.cmbAccount.EditValue = _GrantedLoan.AccountId
            Me.MemoExEdit.Text = _GrantedLoan.Description

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
