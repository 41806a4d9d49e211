' Records an issued cheque against an account in a dialog. On load the account box is filled from
' the account list, and if the caller set AccountID beforehand, that account is preselected and
' locked. Choosing an account reloads the cheque-book lookup for it. Insert validates the form,
' blocks duplicates, stores the cheque, keeps its new id in ChqueID and closes with OK, while
' Cancel closes with Cancel.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core

Public Class optIssuedChequesAdd

#Region "Variables"

    ''' <summary>
    ''' Set by the caller before the form loads; -1 means no preset, so the user picks any account.
    ''' </summary>
    Public AccountID As Integer = -1
    ''' <summary>
    ''' Receives the id returned by the insert, for the caller to read after an OK result; otherwise
    ''' it stays -1.
    ''' </summary>
    Public ChqueID As Integer = -1

#End Region

#Region "Events"

    Private Sub optIssuedChequesAdd_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.cmbAccounts.Properties.Items.Clear()
        Dim Accounts As List(Of Access.Account) = Access.Accounts.GetAccounts(constring.ConnectionString, True)
        For index As Integer = 0 To Accounts.Count - 1
            Dim cb As Controls.ImageComboBoxItem = New Controls.ImageComboBoxItem()
            cb.Description = Accounts(index).Name
            ' Each item's value is the account Id, so CInt(cmbAccounts.EditValue) elsewhere yields
            ' that Id.
            cb.Value = Accounts(index).Id
            Me.cmbAccounts.Properties.Items.Add(cb)
        Next
        If AccountID > -1 Then
            Me.cmbAccounts.EditValue = AccountID

            ' Locking keeps the cheque on the account the caller chose.
            cmbAccounts.Enabled = False
        End If
    End Sub

    Private Sub btnInsertIssuedCheque_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnInsertIssuedCheque.Click

        If Me.DxValidationProvider2.Validate() = True Then

            Try
                ' A stored cheque with the same number, date, amount and account stops the insert
                ' and leaves the form open for correction.
                If Access.IssuedCheques.IsExist(txtChequeNo.Text, Me.PersianDatePickerChequeDate.PersianText.Text, Convert.ToDouble(Me.CalcEditMoney.Value), CInt(cmbAccounts.EditValue), constring.ConnectionString) = True Then
                    Dim msg = XtraMessageBox.Show("چک وادی تکراری است. لطفا اطلاعات وارد شده را چک نمایید.", "اخطار")
                    Exit Sub
                End If

                ' With no cheque book chosen, 0 is passed as the book id.
                Dim ChequeBookId As Integer = 0
                If Not IsNothing(SearchLookUpEditChequeBooks.EditValue) Then
                    ChequeBookId = CInt(SearchLookUpEditChequeBooks.EditValue)
                End If


                ChqueID = Access.IssuedCheques.Insert(txtChequeNo.Text, Me.PersianDatePickerChequeDate.PersianText.Text, Convert.ToDouble(Me.CalcEditMoney.Value), CInt(cmbAccounts.EditValue), MemoExEditComment.Text, ChequeBookId, A.k.UserId, constring.ConnectionString)

                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()

            Catch ex As Exception
                XtraMessageBox.Show(String.Format(msgError, "ثبت فاکتور خرید", ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try

        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub cmbAccounts_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAccounts.SelectedIndexChanged
        Try
            ' Cleared first so that a book from the previously chosen account cannot stay selected
            ' after the list changes.
            Me.SearchLookUpEditChequeBooks.EditValue = Nothing
            Dim dt As DataTable = Access.CheckBooks.List(CInt(cmbAccounts.EditValue), constring.ConnectionString)

            Me.SearchLookUpEditChequeBooks.Properties.DataSource = dt

            ' This is reached only when the list loads, so a failed load leaves the item's enabled
            ' state unchanged.
            lciCheckBook.Enabled = True

        Catch ex As Exception
            Dim result As DialogResult = XtraMessageBox.Show(String.Format(msgError, "ثبت فاکتور خرید", ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

#End Region

End Class
