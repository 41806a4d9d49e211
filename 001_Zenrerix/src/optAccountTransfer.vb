' Records and lists transfers of money between accounts. On load, the form reads user settings,
' fills the source and target account pickers and the grid's account editor, then calls FillGrid.
' FillGrid links each transfer to its expense-payment rows to build a source text and a remaining
' amount. The transfer and delete buttons write through Access.AccountTransfer after asking the
' user to confirm, then call FillGrid again so the grid matches the database.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports Zenrerix.Core
Imports Persia
Imports Zenrerix.Core.Access
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Partial Public Class optAccountTransfer
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' Builds the grid's table in two steps. First it loads every transfer, then for each transfer
    ''' it filters the payment-history table down to the rows tied to that transfer's Id.
    ''' </summary>
    Private Sub FillGrid()
        Try
            Dim DT As DataTable = AccountTransfer.List(G.Connection.ConnectionString, 0, 0)
            ' Added without a type, so the column holds strings; the joined payer names go here.
            Dim dtc As DataColumn = DT.Columns.Add(R.Souce)
            Dim dcremind As DataColumn = DT.Columns.Add(R.Remind, GetType(System.Double))

            Dim Payers As String = ""
            Dim PayersDT As DataTable = CostsAndPayments.GetExpensePaymentHistoryWithAssosiatedMoneySource(G.Connection.ConnectionString, 0, 0)
            Dim PayerDT As DataTable
            Dim PayMethodFilter As String = ""
            Dim PayMethodItemIdFilter As String = ""
            Dim PayersCreditSum As Double = 0.0
            ' Worked example: a transfer of 1000 with payment rows of 300 (account X) and 200
            ' (account Y) gets Souce "X", R.Between, "Y" and Remind 1000 - 500 = 500.
            For i = 0 To DT.Rows.Count - 1
                ' Reset for each transfer so sums from earlier rows don't carry over.
                PayersCreditSum = 0.0
                ' The filter text is R.ExpensePayId joined with the transfer's Id, so
                ' R.ExpensePayId must end in a form that makes a valid filter expression.
                PayersDT.DefaultView.RowFilter = R.ExpensePayId & DT.Rows(i)(R.Id)
                PayerDT = PayersDT.DefaultView.ToTable
                ' A transfer with no matching payment rows keeps Souce and Remind as DBNull.
                If PayerDT.Rows.Count > 0 Then
                    Payers = ""
                    For J = 0 To PayerDT.Rows.Count - 1
                        If Payers.Length > 0 Then
                            Payers = Payers & R.Between
                        End If
                        Payers = Payers & PayerDT.Rows(J)(R.AccountName)
                        PayersCreditSum += PayerDT.Rows(J)(R.Money)
                    Next
                    ' The user name is appended only when exactly one payment row matched.
                    If PayerDT.Rows.Count = 1 Then
                        Payers = Payers & (R.Support & PayerDT.Rows(0)(R.UserName))
                    End If
                    DT.Rows(i)(R.Souce) = Payers
                    DT.Rows(i)(R.Remind) = DT.Rows(i)(R.Money) - PayersCreditSum
                End If
            Next

            grdAccountTransfers.DataSource = DT
            ' Runs after binding so the filled Souce and Remind values count as unchanged rows,
            ' not pending edits.
            DT.AcceptChanges()
            GridViewAccountTransfers.BestFitColumns()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(O.ItHappend, R.Error, ex.Message), R.Important, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub optAccountTransfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The default is no, so the fee field stays disabled unless the setting exists and
            ' holds a different value.
            Dim Value$ = G.ReadUserConfiguration(R.Empty_Karmozd_onTransfer, A.i.hh(14568))
            If Value = A.i.hh(14568) Then
                lciKarmozd.Enabled = False
            End If

            Dim everythingisok As Boolean = False

            ' The setting is read with an empty-string default, and the result is checked with
            ' IsNothing.
            Value = G.ReadUserConfiguration(R.AccountId, "")
            If IsNothing(Value) Then
                everythingisok = True
            End If
            Value = G.ReadUserConfiguration(R.SomeYear, "")
            If IsNothing(Value) Then
                everythingisok = True
            End If
            ' After the message, Close is called but the method keeps running through the lines
            ' below.
            If everythingisok = True Then
                XtraMessageBox.Show(O.LoginBeforUsing, R.Information, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Close()
            End If
            ' Starts on pay kind index 1, one of the two indexes that can require a reference
            ' number on transfer.
            rdrgrpPayKind.SelectedIndex = 1

            ' Accounts fetched with True fill both pickers. Accounts fetched with False feed only
            ' the grid's repository editor, so the grid can show names for accounts missing from
            ' the pickers.
            Dim accountList As List(Of Access.Account) = Accounts.GetAccounts(G.Connection.ConnectionString, True)
            For i = 0 To accountList.Count - 1
                Dim ImageComboboxitem As ImageComboBoxItem = New ImageComboBoxItem
                ImageComboboxitem.Description = accountList(i).Name
                ImageComboboxitem.Value = accountList(i).Id
                cmbSrcAccount.Properties.Items.Add(ImageComboboxitem)
                ' The same item instance is added to both the source and target combos.
                cmbTargetAccount.Properties.Items.Add(ImageComboboxitem)
            Next
            accountList = Accounts.GetAccounts(G.Connection.ConnectionString, False)
            For i = 0 To accountList.Count - 1
                Dim ImageComboboxitem As ImageComboBoxItem = New ImageComboBoxItem
                ImageComboboxitem.Description = accountList(i).Name
                ImageComboboxitem.Value = accountList(i).Id
                RepositoryItemImageComboBoxAccounts.Items.Add(ImageComboboxitem)
            Next
            Call FillGrid()

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(O.ItHappend, R.Error, ex.Message), R.Important, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Prints whatever the grid currently shows, including the computed Souce and Remind
        ' columns.
        A.l.ShowPrintPreview(grdAccountTransfers, R.TransferList, 100, True)
    End Sub


    ''' <summary>
    ''' Runs its checks in order: validation provider, amount and selections, reference number, same
    ''' account, confirmation, cheque reuse. The insert happens only if every step passes.
    ''' </summary>
    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click
        If DxValidationProvider1.Validate = True Then
            ' An empty amount becomes 0, so the check below rejects it.
            If CalcEditMoney.Text = "" Then CalcEditMoney.Value = 0
            If CalcEditMoney.Value <= 0 Or cmbSrcAccount.SelectedIndex < 0 Or cmbTargetAccount.SelectedIndex < 0 Then
                XtraMessageBox.Show(O.Invalid, R.Warning, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else

                ' The reference number is required only when the PayMethods setting equals
                ' R.PayMethodsAllowed and pay kind index 1 or 3 is selected.
                If G.ReadUserConfiguration(R.PayMethods, "") = R.PayMethodsAllowed Then
                    If rdrgrpPayKind.SelectedIndex = 1 Or rdrgrpPayKind.SelectedIndex = 3 Then
                        If txtRefNo.Text = "" Then
                            XtraMessageBox.Show(O.RefNoEmpty, R.Warning, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If
                    End If
                End If

                Dim Account_Src_item As ImageComboBoxItem = CType(cmbSrcAccount.SelectedItem, ImageComboBoxItem)
                Dim Account_target_item As ImageComboBoxItem = CType(cmbTargetAccount.SelectedItem, ImageComboBoxItem)
                ' Compares the item Values, which are account Ids, so picking one account on both
                ' sides is refused.
                If Account_Src_item.Value = Account_target_item.Value Then
                    XtraMessageBox.Show(O.NotAcceptable & R.Separator & O.SameAccountsTransfer, R.Warning, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Else
                    ' Button3 (Cancel) is the default, so pressing Enter does not confirm the
                    ' transfer.
                    Dim answer As Windows.Forms.DialogResult = XtraMessageBox.Show(O.Confirm, O.Confirmation, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                    If answer = Windows.Forms.DialogResult.Yes Then
                        Try
                            Dim flg_Src% = 1
                            Dim flg_Target% = 1
                            Dim ChequeID% = 0
                            ' A cheque is linked only when a value is picked and lciCheques is
                            ' enabled; otherwise ChequeID stays 0.
                            If Not IsNothing(SearchLookUpEditCheques.EditValue) And lciCheques.Enabled Then
                                ChequeID = SearchLookUpEditCheques.EditValue
                                ' NumUsedIn is the number of existing transfers already using this
                                ' cheque. Any value above zero makes the user confirm again before
                                ' the same cheque is reused.
                                Dim NumUsedIn% = IssuedCheques.UsedInAccountTransfer(ChequeID, G.Connection.ConnectionString)
                                If NumUsedIn > 0 Then
                                    answer = XtraMessageBox.Show(O.IsReferencedinAccountTransfer1 & NumUsedIn & R.Separator & O.ContinueterminatingOperation, R.Information, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                                    If Not answer = Windows.Forms.DialogResult.Yes Then
                                        Exit Sub
                                    End If
                                End If
                            End If

                            ' The two calls differ only in the last argument. A Karmozd of zero or
                            ' less is sent as 0, so -5 is stored as 0.
                            If CalcEditKarmozd.Value > 0 Then
                                Call Access.AccountTransfer.Insert(CalcEditMoney.Value, Account_Src_item.Value, Account_target_item.Value, PersianDatePickerTransferDate.PersianText.Text, MemoExEditSrc.EditValue, flg_Src, MemoExEditTarget.EditValue, flg_Target, rdrgrpPayKind.Properties.Items.Item(rdrgrpPayKind.SelectedIndex).Value, txtRefNo.Text, ChequeID, M.CurrentUser, G.Connection.ConnectionString, CalcEditKarmozd.Value)
                            Else
                                Call Access.AccountTransfer.Insert(CalcEditMoney.Value, Account_Src_item.Value, Account_target_item.Value, PersianDatePickerTransferDate.PersianText.Text, MemoExEditSrc.EditValue, flg_Src, MemoExEditTarget.EditValue, flg_Target, rdrgrpPayKind.Properties.Items.Item(rdrgrpPayKind.SelectedIndex).Value, txtRefNo.Text, ChequeID, M.CurrentUser, G.Connection.ConnectionString, 0)
                            End If
                            ' After a successful insert, the form refreshes the grid, switches to
                            ' tab page index 1 and opens the flyout panel.
                            Call FillGrid()
                            TabPane1.SelectedPageIndex = 1
                            FlyoutPanel1.ShowPopup()
                            btnAdd_Click(Nothing, Nothing)
                            NewBlankRow(Nothing, Nothing)
                        Catch ex As Exception
                            XtraMessageBox.Show(String.Format(O.ItHappend, R.Error, ex.Message), R.Important, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        End Try
                        ' Sits outside the Try, so the amount is cleared after a confirmed attempt
                        ' even when the insert threw. An Exit Sub at the cheque prompt skips it.
                        CalcEditMoney.Text = ""
                    End If
                End If
            End If
        Else
            XtraMessageBox.Show(O.Invalid, R.Warning, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Does nothing when no grid row is focused.
        If Not IsNothing(GridViewAccountTransfers.GetFocusedRow) Then
            Dim answer As Windows.Forms.DialogResult = XtraMessageBox.Show(O.ConfirmDelete, O.Confirmation, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
            If answer = Windows.Forms.DialogResult.Yes Then
                Try
                    ' The Id comes from the focused row's colId cell, which FillGrid's table
                    ' supplies.
                    Dim AccountTransferId% = GridViewAccountTransfers.GetFocusedRowCellValue(colId)
                    ' If an expense payment references this transfer, a second confirmation is
                    ' required before deleting.
                    If AccountTransfer.UsedInExpensePayment(AccountTransferId, G.Connection.ConnectionString) Then
                        answer = XtraMessageBox.Show(O.IsReferencedinExpensePayment1 & R.Separator & O.ContinueterminatingOperation, O.RelatedInformation, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                        If Not answer = Windows.Forms.DialogResult.Yes Then
                            Exit Sub
                        End If
                    End If
                    ' M.CurrentUser is passed with the Id, as with Insert.
                    Access.AccountTransfer.Delete(AccountTransferId, M.CurrentUser, G.Connection.ConnectionString)
                    answer = XtraMessageBox.Show(O.RecordDeleted, O.RelatedInformation, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    ' Refreshes the grid after the delete so the removed row and the recomputed
                    ' Remind values disappear.
                    Call FillGrid()
                    btnAdd_Click(Nothing, Nothing)
                    NewBlankRow(Nothing, Nothing)
                Catch ex As Exception
                    answer = XtraMessageBox.Show(String.Format(O.ItHappend, R.Error, ex.Message), R.Important, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End Try
            End If
        End If
    End Sub
End Class
