' Dialog that edits one existing received loan record. On load it fills the account combo with the
' accounts, then fetches the loan by LoanId and copies its date, account and description into the
' editors. Saving writes the edited values back into that same loan object and stores it, closing
' with OK. LoanId must be set before the form loads.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class optReceivedLoanEdit

    Public LoanId As Integer = -1


    ''' <summary>
    ''' Set during Load and reused on save, so fields the form does not show keep their loaded
    ''' values.
    ''' </summary>
    Private cReceivedLoan As Core.Access.ReceivedLoan

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            cReceivedLoan.LoanDate = PersianDatePickerLoanDate.PersianText.Text
            cReceivedLoan.Description = MemoExEdit.Text
            ' The Id was stored as each item's Value during Load, so EditValue holds an account
            ' Id.
            cReceivedLoan.AccountId = cmbAccount.EditValue
            Core.Access.ReceivedLoans.Edit(cReceivedLoan, A.k.UserId, Core.Variants.DBSetting.ConnectionString)
            ' Only reached when Edit did not throw; on failure the form stays open.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            Dim Res = XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub PersianDatePickerOptReceivedLoan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            cmbAccount.Properties.Items.Clear()
            Dim cAccounts = Core.Access.Accounts.GetAccounts(Core.Variants.DBSetting.ConnectionString, False)

            For i As Integer = 0 To cAccounts.Count - 1
                Dim cImageComboBoxItem = New ImageComboBoxItem
                cImageComboBoxItem.Description = cAccounts(i).Name
                cImageComboBoxItem.Value = cAccounts(i).Id
                Dim Index = cmbAccount.Properties.Items.Add(cImageComboBoxItem)
            Next

            ' Loaded after the combo is filled so that assigning EditValue can match an existing
            ' item.
            cReceivedLoan = Core.Access.ReceivedLoans.Get(LoanId, Core.Variants.DBSetting.ConnectionString)

            PersianDatePickerLoanDate.PersianText.Text = cReceivedLoan.LoanDate
            cmbAccount.EditValue = cReceivedLoan.AccountId
            MemoExEdit.Text = cReceivedLoan.Description
        Catch ex As Exception
            Dim Res = XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
