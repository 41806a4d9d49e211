' Edits an existing received cheque: on load it reads the cheque identified by ChequeID into the
' editors, and on confirm it validates the form and writes the edited values back through
' ReceivedCheques. The caller must set ChequeID before the form loads, because both paths key on
' it. Errors on either path are reported in a message box and leave the form open.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access
Public Class optReceivedChequeEdit
    ''' <summary>
    ''' Set by the caller before the form is shown; the default of -1 is used as-is if it is not
    ''' set.
    ''' </summary>
    Public ChequeID As Integer = -1

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' When validation fails, the handler stops here without saving or closing.
        If Not DxValidationProvider1.Validate() Then Exit Sub
        Try
            ReceivedCheques.EditReceivedCheque(ChequeID, txtChequeNo.Text, cmbBankName.Text, txtBranchName.Text, txtAccountOwner.Text,
                                           PersianDatePickerChequeDate.PersianText.Text, A.k.UserId, My.Settings.ConnectionString)
            ' OK tells the caller a save succeeded; when an exception occurs, this line is skipped
            ' and the form stays open.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK,
                               MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub OpenReceivedChequeEdit(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim chequeEntity As DALAccess.EntityClasses.ReceivedChequeEntity
            chequeEntity = ReceivedCheques.GetReceivedChequeEntity(ChequeID, My.Settings.ConnectionString)

            txtChequeNo.Text = chequeEntity.Number
            cmbBankName.Text = chequeEntity.Bank
            txtBranchName.Text = chequeEntity.Branch
            txtAccountOwner.Text = chequeEntity.Owner
            ' The cheque date is loaded as Persian-calendar text, and the same text is what
            ' btnEdit_Click sends back.
            PersianDatePickerChequeDate.PersianText.Text = chequeEntity.ChequeDate
            CalcEditChequeValue.EditValue = chequeEntity.Amount

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK,
                               MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
