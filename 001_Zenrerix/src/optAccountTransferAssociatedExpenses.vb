' Shows one account transfer with the expenses tied to it, lets the user print them, and remembers
' the window size. Callers set AccountTransferID before the form loads, because both Load and the
' print handler look the transfer up by it. Load fills the two account pickers, copies the
' transfer's id, date, amount and accounts into the editors, and binds the expense grid. Printing
' reuses those editor texts and adds a description of the payment's money source, built from the
' transfer's expense payment history. Closing the form stores its size in the current user's
' registry, and the Close button closes the shared DabGlobals.Conn connection first.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports Zenrerix.Reports
Imports DevExpress.XtraLayout


Public Class optAccountTransferAssociatedExpenses

    ''' <summary>
    ''' The -1 default is passed unchanged to the lookups if the caller never sets it.
    ''' </summary>
    Public AccountTransferID As Integer = -1

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' The connection is closed only when it is open, and any exception here is swallowed,
            ' so the form always reaches Me.Close.
            If DabGlobals.Conn.State = ConnectionState.Open Then
                DabGlobals.Conn.Close()
            End If
        Catch ex As Exception

        End Try
        Me.Close()
    End Sub

    Private Sub btnPrintAccountTransferAssociatedExpenses_Click(sender As Object, e As System.EventArgs) Handles btnPrintAccountTransferAssociatedExpenses.Click

        Try
            Dim moneySrcAuxInfo As String = ""
            ' The transfer must have a CostId; without one, .Value throws and the Catch
            ' shows the error instead of printing.
            Dim accountTransferEntity As DALAccess.EntityClasses.AccountTransferEntity = Core.Access.AccountTransfer.Get(AccountTransferID, DabGlobals.Conn.ConnectionString)

            Dim expensePaymentHistory As DataTable = Core.Access.CostsAndPayments.GetExpensePaymentHistory(accountTransferEntity.CostId.Value, DabGlobals.Conn.ConnectionString)

            ' Money-source text is built only when the history has exactly one row. With zero or
            ' several payments it stays empty, and that footer slot prints blank.
            If expensePaymentHistory.Rows.Count = 1 Then

                If Not IsDBNull(expensePaymentHistory.Rows(0)(DB.FinanceTransactionsMasterFields.MoneySourceID)) Then

                    ' The raw id text is kept if it matches none of the MoneySourceID_Value cases,
                    ' so an unknown source prints its id as is.
                    moneySrcAuxInfo = CStr(expensePaymentHistory.Rows(0)(DB.FinanceTransactionsMasterFields.MoneySourceID))

                    If moneySrcAuxInfo.Length > 0 Then

                        Select Case moneySrcAuxInfo

                            Case DB.FinanceTransactionsMasterFields.MoneySourceID_Value.Cash
                                ' A label is set first, then the referenced account instance id is
                                ' appended only when it is neither DBNull nor empty; otherwise the
                                ' label prints alone.
                                moneySrcAuxInfo = "حساب اعتباری:"
                                If Not IsDBNull(expensePaymentHistory.Rows(0)(DB.FinanceTransactionsDetailFields.ReferencedAccountInstanceId)) Then
                                    If expensePaymentHistory.Rows(0)(DB.FinanceTransactionsDetailFields.ReferencedAccountInstanceId).ToString.Length > 0 Then
                                        moneySrcAuxInfo &= " شناسه " & expensePaymentHistory.Rows(0)(DB.FinanceTransactionsDetailFields.ReferencedAccountInstanceId)
                                    End If
                                End If
                            Case DB.FinanceTransactionsMasterFields.MoneySourceID_Value.RipeCheque
                                moneySrcAuxInfo = "حساب سررسید:"
                                If Not IsDBNull(expensePaymentHistory.Rows(0)(DB.FinanceTransactionsDetailFields.ReferencedAccountInstanceId)) Then
                                    If expensePaymentHistory.Rows(0)(DB.FinanceTransactionsDetailFields.ReferencedAccountInstanceId).ToString.Length > 0 Then
                                        moneySrcAuxInfo &= " شناسه " & expensePaymentHistory.Rows(0)(DB.FinanceTransactionsDetailFields.ReferencedAccountInstanceId)
                                    End If
                                End If
                            Case DB.FinanceTransactionsMasterFields.MoneySourceID_Value.IssuedCheque
                                ' Unlike the other cases, a present IssuedChequeId replaces the
                                ' label entirely with the cheque's number and due date, read from
                                ' the issued-cheque record.
                                moneySrcAuxInfo = "چک صادره:"
                                If Not IsDBNull(expensePaymentHistory.Rows(0)(DB.FinanceTransactionsDetailFields.IssuedChequeId)) Then

                                    Dim ChequeId As Integer = CInt(expensePaymentHistory.Rows(0)(DB.FinanceTransactionsDetailFields.IssuedChequeId))

                                    Dim chequeEntity As DALAccess.EntityClasses.IssuedChequeEntity
                                    chequeEntity = Core.Access.IssuedCheques.GetIssuedCheque(ChequeId, DabGlobals.Conn.ConnectionString)

                                    moneySrcAuxInfo = String.Format("شماره چک {0}،  تاریخ سررسید  {1}، وصول نشده ",
                                                                    chequeEntity.Number, chequeEntity.ChequeDate)
                                End If
                            Case DB.FinanceTransactionsMasterFields.MoneySourceID_Value.ReceivedCheque
                                moneySrcAuxInfo = "چک دریافت:"
                                If Not IsDBNull(expensePaymentHistory.Rows(0)(DB.FinanceTransactionsDetailFields.ReferencedAccountInstanceId)) Then
                                    If expensePaymentHistory.Rows(0)(DB.FinanceTransactionsDetailFields.ReferencedAccountInstanceId).ToString.Length > 0 Then
                                        moneySrcAuxInfo &= " شناسه " & expensePaymentHistory.Rows(0)(DB.FinanceTransactionsDetailFields.ReferencedAccountInstanceId)
                                    End If
                                End If
                        End Select
                    End If
                End If
            End If

            ' The footer format receives ten values in order: transfer text, id, date, amount,
            ' money-source text, blank, transfer text, source account, target account, blank. Id,
            ' date, amount and accounts are the editor texts that Load filled.
            A.l.ShowPrintPreview(grdExpenses, String.Format(DB.ReportFooterFooterTableName, TransferTexts.OptAccountTransfersString, txtId.Text, txtDate.Text, txtAmount.Text, moneySrcAuxInfo, "",
                                                               TransferTexts.OptAccountTransfersString, cmbSrcAccount.Text, cmbTargetAccount.Text, ""), 100, True)

        Catch ex As Exception
            ' Any failure, such as a missing CostId or a failed lookup, shows the message and
            ' skips the preview.
            XtraMessageBox.Show(ex.Message, ErrorBoxTexts.MessageBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub optAccountTransferAssociatedExpenses_FormClosingEvent(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' CreateSubKey opens the key or creates it under HKEY_CURRENT_USER, and Using disposes it.
        ' The value named after the form holds either the maximized marker or width and height
        ' formatted through DB.FormSizeFormat.
        Using regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DB.RegistryPath)
            If Me.WindowState = FormWindowState.Maximized Then
                regKey.SetValue("optAccountTransferAssociatedExpenses", DB.FormSizeAsMaximize)
            Else
                regKey.SetValue("optAccountTransferAssociatedExpenses",
                                String.Format(DB.FormSizeFormat, Me.Width, Me.Height))
            End If
        End Using

    End Sub


    Private Sub optAccountTransferAssociatedExpenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            Dim accounts = Core.Access.Accounts.GetAccounts(DabGlobals.Conn.ConnectionString, False)

            ' Each item's Value is the account Id, which lets the EditValue assignments below
            ' select entries by id. The same item instance is added to both combos.
            For i As Integer = 0 To accounts.Count - 1
                Dim cbItem As New DevExpress.XtraEditors.Controls.ImageComboBoxItem()
                cbItem.Description = accounts.Item(i).Name
                cbItem.Value = accounts.Item(i).Id

                cmbSrcAccount.Properties.Items.Add(cbItem)
                cmbTargetAccount.Properties.Items.Add(cbItem)
            Next i

            txtId.Text = Me.AccountTransferID
            Dim accountTransferEntity As DALAccess.EntityClasses.AccountTransferEntity = Core.Access.AccountTransfer.Get(Me.AccountTransferID, DabGlobals.Conn.ConnectionString)

            ' N0 gives thousands separators and no decimals, so 1234567.4 shows as 1,234,567 under
            ' a culture that uses commas.
            txtAmount.Text = Convert.ToDouble(accountTransferEntity.Amount).ToString("N0")
            txtDate.Text = accountTransferEntity.TransferDate
            cmbSrcAccount.EditValue = accountTransferEntity.SourceAccountId
            cmbTargetAccount.EditValue = accountTransferEntity.TargetAccountId

            ' Rows are requested for this transfer id, with 0 as the second argument.
            Dim selectedToBeExpensesData As DataTable = Core.Access.CostsAndPayments.GetExpensePaymentHistoryWithAssosiatedMoneySource(DabGlobals.Conn.ConnectionString, 0, Me.AccountTransferID)

            grdExpenses.DataSource = selectedToBeExpensesData


            ' Column widths are fitted only after binding, so they match the loaded rows.
            grdviewExpense.BestFitColumns()


        Catch ex As Exception

            ' The error text includes the form's name and the exception message. The form still
            ' opens with whatever was filled before the failure.
            Dim dial As System.Windows.Forms.DialogResult =
                        XtraMessageBox.Show(String.Format(ErrorBoxTexts.MsgBoxOnFormLoadError, TransferTexts.OptAccountTransfersString, ex.Message), ErrorBoxTexts.MessageBoxCaption,
                                            MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try

    End Sub


End Class
