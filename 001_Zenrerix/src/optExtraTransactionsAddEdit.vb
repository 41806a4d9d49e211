' Add/edit dialog for one extra transaction, either a deposit into an account or a withdrawal from
' it. Three radio groups (transaction type, pay kind and money source) decide which layout items
' are shown. The save handler reads the reference number and deposit-cheque fields only when their
' items are visible, and reads the withdrawal source ids by the selected money-source index. On
' load, the account list is filled and, when TransactionID is positive, the stored transaction is
' copied into the controls. Choosing an account or typing an amount reloads the per-account
' lookups and previews the balance left after a withdrawal.
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Zenrerix.Core

Public Class optExtraTransactionsAddEdit
    ''' <summary>
    ''' در زمانیکه این متغیر با شماره شناسایی تراکنش اضافی منتقل شود فرم به عنوان فرم ویرایش باز خواهد شد
    ''' </summary>
    ''' <remarks></remarks>
    Public TransactionID As Integer = 0

    ''' <summary>
    ''' Index 0 hides both source lookups, index 1 shows the received-money lookup with its tip, and
    ''' index 2 shows the account-transfer lookup.
    ''' </summary>
    Private Sub rdrgrpMoneySource_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdrgrpMoneySource.SelectedIndexChanged
        Select Case rdrgrpMoneySource.SelectedIndex
            Case 0
                lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Case 1
                lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                ' The received-money list is loaded only the first time source 1 is chosen, while
                ' DataSource is still Nothing; later selections reuse that list, so it is not
                ' refreshed while the dialog stays open.
                If (IsNothing(slueRecMoneys.Properties.DataSource)) Then
                    Dim f As New DevExpress.Utils.WaitDialogForm("لطفا منتظر بمانید...", "بارگذاری اطلاعات")
                    Try
                        slueRecMoneys.Properties.DataSource = Core.Access.Payments.ListPayments("مبلغ", String.Empty, "ResidNo", "ASC", "Payment", "PayKind", "FarsiResidDate", False, "", "", Core.ChequeStatus.None, False, "TempPayments", New ArrayList, "Payment", "PaymentsList", "DESC", DB.ConnectionString, 0, 0, False, True, "", "", "", "", "", True, False, "", True, True, Core.PayMethods.None, False, False)
                    Finally
                        ' Closing in Finally removes the wait dialog even when the query throws;
                        ' the exception itself is not caught here.
                        f.Close()
                    End Try
                End If
            Case 2
                lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End Select
    End Sub

    ''' <summary>
    ''' Index 0 is the deposit side, the same mapping Load and the save handler use, so the
    ''' money-source group is shown only for withdrawals.
    ''' </summary>
    Private Sub rdgrpTransactionType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdgrpTransactionType.SelectedIndexChanged
        If rdgrpTransactionType.SelectedIndex = 0 Then
            lciPayKind.Text = "روش پرداخت:"
            lciAccount.Text = "انتخاب حساب"
            lcgMoneySource.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Else
            lciPayKind.Text = "روش دریافت وجه:"
            lciAccount.Text = "انتخاب حساب :"
            lcgMoneySource.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End If
        ' The pay-kind handler runs again because the cheque panel it shows for kind 2 depends on
        ' the transaction type; otherwise, switching type while kind 2 is selected would leave the
        ' other side's cheque panel visible.
        rdrgrpPayKind_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    Private Sub rdrgrpPayKind_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdrgrpPayKind.SelectedIndexChanged
        ' All three optional items are hidden first, so each case only shows what it needs; an
        ' index outside 0 to 3 leaves all of them hidden.
        lciIssuedCheques.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        lcgRecCheque.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        lciRefNo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        Select Case rdrgrpPayKind.SelectedIndex
            Case 0
                lciRefNo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Case 1
                lciRefNo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Case 2
                ' For kind 2, a deposit shows the received-cheque fields and a withdrawal shows
                ' the issued-cheque lookup.
                If rdgrpTransactionType.SelectedIndex = 0 Then
                    lcgRecCheque.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Else
                    lciIssuedCheques.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                End If
            Case 3
                lciRefNo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End Select
    End Sub

    Private Sub optExtraTransactionsAddEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim accounts As List(Of Account) = Core.Access.Accounts.GetAccounts(DB.ConnectionString, True)
            For i As Integer = 0 To accounts.Count - 1
                Dim img As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                img.Description = accounts(i).Name
                ' Each item's Value is the account Id, so cmbAccounts.EditValue holds an Id, not a
                ' name or an index.
                img.Value = accounts(i).Id
                cmbAccounts.Properties.Items.Add(img)
            Next
            ' The account becomes mandatory only when the setting reads "True"; otherwise an empty
            ' account passes validation and is saved as 0.
            If ReadSetting("RequireAccountInExtraTransactions", "False") = "True" Then
                Dim ConditionValidationRule1 As ConditionValidationRule = New ConditionValidationRule()
                ConditionValidationRule1.ConditionOperator = ConditionOperator.IsNotBlank
                ConditionValidationRule1.ErrorText = "حساب تراکنش را مشخص نمائید."
                DxValidationProvider1.SetValidationRule(cmbAccounts, ConditionValidationRule1)
            End If
            ' A positive TransactionID puts the form in edit mode; 0 means a new transaction.
            If TransactionID > 0 Then
                Dim transaction As ExtraTransaction = ExtraTransactions.GetExtraTransaction(TransactionID, DB.ConnectionString)
                If transaction.IsDeposite = True Then
                    rdgrpTransactionType.SelectedIndex = 0
                Else
                    rdgrpTransactionType.SelectedIndex = 1
                End If
                If transaction.AccountID > 0 Then
                    ' Only positive ids are assigned, so a stored 0 leaves the combo empty; the
                    ' account's change handler is what loads the issued-cheque and transfer lists
                    ' for that account.
                    cmbAccounts.EditValue = transaction.AccountID
                End If
                CalcEditValue.EditValue = transaction.Amount
                PersianDatePickerDate.PersianText.Text = transaction.TransDate
                rdrgrpPayKind.EditValue = Convert.ToByte(CInt(transaction.payMethod))
                txtRefNo.Text = transaction.RefNo
                ' A deposited cheque is shown read-only: the cheque group and pay kind are
                ' disabled, and since the save handler copies cheque fields only from an enabled
                ' group, an edit does not put them into the saved object.
                If transaction.payMethod = PayMethods.Check And transaction.IsDeposite Then
                    txtAccountOwner.Text = transaction.DepositeChequeOwnerName
                    txtBranchName.Text = transaction.DepositeBankBranch
                    txtChequeNo.Text = transaction.DepositeChequeNo
                    cmbBankName.SelectedItem = transaction.DepositeBankName
                    PersianDatePickerChequeDate.PersianText.Text = transaction.DepositeChequeDate
                    lcgRecCheque.Enabled = False
                    lciPayKind.Enabled = False
                End If
                If transaction.WithdrawChequeId > 0 Then
                    slueIssuedCheques.EditValue = transaction.WithdrawChequeId
                End If
                If transaction.WithdrawAccountTransferId > 0 Then
                    rdrgrpMoneySource.SelectedIndex = 2
                    slueAccTransfers.EditValue = transaction.WithdrawAccountTransferId
                End If
                ' This is checked after the transfer id, so if both ids are positive the money
                ' source ends at index 1 (received money).
                If transaction.WithdrawRecMoneyId > 0 Then
                    rdrgrpMoneySource.SelectedIndex = 1
                    slueRecMoneys.EditValue = transaction.WithdrawRecMoneyId
                End If
                MemoExEditComment.Text = transaction.Comment
                Text = "ویرایش تراکنش اضافی"
                btnInsert.Text = "ویرایش"
                ' The type cannot be changed while editing, so the edit is saved through the
                ' deposit or withdraw routine that matches the stored type.
                lciTransactionType.Enabled = False
            End If
        Catch ex As Exception
            ' A load failure is only reported; the form stays open with whatever was filled before
            ' the error.
            Dim r = XtraMessageBox.Show(String.Format("{0} : {1}", "بروز خطا", ex.Message), "پیغام خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub slueIssuedCheques_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles slueIssuedCheques.ButtonClick
        ' Only the OK-type button opens the new-cheque dialog, and the current account is passed
        ' to it.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.OK Then
            Using f As New optIssuedChequesAdd
                f.AccountID = cmbAccounts.EditValue
                If f.ShowDialog = DialogResult.OK Then
                    ' The list is reloaded before the new id is selected so that the id exists in
                    ' the lookup's DataSource.
                    LoadCheques()
                    slueIssuedCheques.EditValue = f.ChqueID
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' بارگذاری چک های صادره 
    ''' </summary>
    ''' <remarks></remarks>
    Sub LoadCheques()
        ' With no account selected, CInt(Nothing) gives 0, and that 0 is passed as the account
        ' filter.
        Dim cheques As DataTable = Core.Access.IssuedCheques.LoadIssuedCheques(DB.ConnectionString, CInt(cmbAccounts.EditValue), 0, True, "", "", "", "", "", "", True, False)
        slueIssuedCheques.Properties.DataSource = cheques
    End Sub

    Private Sub cmbAccounts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAccounts.SelectedIndexChanged
        If Not IsNothing(cmbAccounts.EditValue) Then
            Try
                lciIssuedCheques.Enabled = True
                LoadCheques()
                ' The balance preview appears only for withdrawals (index 1) with a positive
                ' amount.
                If rdgrpTransactionType.SelectedIndex = 1 Then
                    If CalcEditValue.EditValue > 0 Then
                        Dim Mojodi As Double = Statistics.LoadMojodi(CInt(cmbAccounts.EditValue), DB.ConnectionString, Core.ChequeStatus.None, "")
                        ' Example: a balance of 5,000,000 and an amount of 1,200,000 show
                        ' 3,800,000, formatted by "n0" with group separators and no decimals.
                        lblMojodiAfter.Text = "موجودی حساب پس از برداشت : " & Convert.ToDouble(Mojodi - CalcEditValue.EditValue).ToString("n0") & " ریال"
                        FlyoutPanel2.ShowBeakForm()
                    End If
                End If
                ' Transfers are re-queried for each newly selected account, so a transfer picked
                ' earlier may no longer be in the list.
                slueAccTransfers.Properties.DataSource = AccountTransfer.List(DB.ConnectionString, 0, CInt(cmbAccounts.EditValue))
            Catch ex As Exception
                Dim r = XtraMessageBox.Show(String.Format("{0} : {1}", "بروز خطا", ex.Message), "پیغام خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub

    Private Sub colRecDate_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles GridView5.CustomColumnDisplayText
        Try
            ' Stored pay-kind codes 1 to 9 get readable labels; any other value keeps its default
            ' text, and any error is ignored so grid drawing goes on.
            If e.Column.FieldName = "PayKind" Then
                Select Case e.Value
                    Case "1"
                        e.DisplayText = "نقدی"
                    Case "2"
                        e.DisplayText = "پایانه خرید"
                    Case "3"
                        e.DisplayText = "چک"
                    Case "4"
                        e.DisplayText = "حواله"
                    Case "5"
                        e.DisplayText = "انتقال دفتری"
                    Case "6"
                        e.DisplayText = "هزینه/درآمد"
                    Case "7"
                        e.DisplayText = "واگذاری حق امتیاز"
                    Case "8"
                        e.DisplayText = "خرید و فروش ارز"
                    Case "9"
                        e.DisplayText = "سایر"
                End Select
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnInsert_Click(sender As Object, e As EventArgs) Handles btnInsert.Click
        Try
            ' An empty amount is turned into 0 so that Value, read below and in the cheque checks,
            ' has a defined number.
            If CalcEditValue.Text = "" Then
                CalcEditValue.Value = 0
            End If


            If ReadSetting("RequireRefNo", "False") = "True" Then
                ' Only kinds 1 and 3 require a reference number; kind 0 also shows the field but
                ' accepts it empty.
                If rdrgrpPayKind.SelectedIndex = 1 Or rdrgrpPayKind.SelectedIndex = 3 Then
                    If txtRefNo.Text = "" Then
                        XtraMessageBox.Show("شماره ارجاع را وارد نمائید.", "پیام", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If
                End If
            End If
            ' Validate applies the provider's rules, including the account rule that Load adds
            ' when the setting is on.
            If DxValidationProvider1.Validate Then
                If TransactionID = 0 Then
                    ' Only new transactions ask for confirmation, and any answer but Yes (No or
                    ' Cancel) aborts.
                    If XtraMessageBox.Show("آیا از انجام این عملیات اطمینان دارید؟", "پیام", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> DialogResult.Yes Then Exit Sub
                End If
                Dim AccountID As Integer = 0
                ' An empty account is saved as 0 rather than Nothing.
                If cmbAccounts.SelectedIndex > -1 Then
                    AccountID = cmbAccounts.EditValue
                End If
                Dim RefNo As String = ""
                ' A reference number typed while its item is hidden is discarded.
                If lciRefNo.Visible Then
                    RefNo = txtRefNo.Text
                End If
                Dim transaction As New ExtraTransaction
                ' TransactionID is set only when editing, so a new object keeps its default id.
                If TransactionID > 0 Then
                    transaction.TransactionID = TransactionID
                End If
                transaction.AccountID = AccountID
                transaction.RefNo = RefNo
                transaction.Amount = CalcEditValue.Value
                transaction.Comment = MemoExEditComment.Text
                transaction.payMethod = rdrgrpPayKind.EditValue
                transaction.TransDate = PersianDatePickerDate.PersianText.Text
                If rdgrpTransactionType.SelectedIndex = 0 Then
                    transaction.IsDeposite = True
                    ' Cheque details are copied only when the group is both shown and editable,
                    ' that is, for a new deposit with pay kind 2.
                    If lcgRecCheque.Visible And lcgRecCheque.Enabled Then
                        transaction.DepositeBankBranch = txtBranchName.Text
                        transaction.DepositeBankName = cmbBankName.SelectedItem
                        transaction.DepositeChequeDate = PersianDatePickerChequeDate.PersianText.Text
                        transaction.DepositeChequeNo = txtChequeNo.Text
                        transaction.DepositeChequeOwnerName = txtAccountOwner.Text
                    End If
                    If TransactionID = 0 Then
                        ExtraTransactions.AddDeposit(transaction, CurrentUserID, DB.ConnectionString)
                    Else
                        Dim r = ExtraTransactions.EditDeposit(transaction, CurrentUserID, DB.ConnectionString)
                    End If
                Else
                    transaction.IsWithdraw = True
                    ' A lookup value is used only when its source is the selected one, so a
                    ' selection left in a hidden lookup is ignored.
                    If Not IsNothing(slueRecMoneys.EditValue) Then
                        If rdrgrpMoneySource.SelectedIndex = 1 Then transaction.WithdrawRecMoneyId = slueRecMoneys.EditValue
                    End If
                    If Not IsNothing(slueAccTransfers.EditValue) Then
                        If rdrgrpMoneySource.SelectedIndex = 2 Then transaction.WithdrawAccountTransferId = slueAccTransfers.EditValue
                    End If
                    If Not IsNothing(slueIssuedCheques.EditValue) AndAlso rdrgrpPayKind.SelectedIndex = 2 Then
                        transaction.WithdrawChequeId = slueIssuedCheques.EditValue
                        ' Two checks run before saving: the amount must not exceed the cheque, nor
                        ' the cheque minus its related costs. Example: a cheque of 10,000,000 with
                        ' 7,000,000 in related costs and an amount of 4,000,000 passes the first
                        ' check but fails the second, since 3,000,000 < 4,000,000.
                        Dim ChequeAmount As Double = IssuedCheques.GetIssuedCheque(CInt(slueIssuedCheques.EditValue), DB.ConnectionString).Amount.Value
                        If ChequeAmount < CalcEditValue.Value Then
                            Dim r = XtraMessageBox.Show("مبلغی که تراکنش میکند از مبلغ باقی مانده چک بیشتر است", "پیام", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If
                        If ChequeAmount - IssuedCheques.GetAmountOfRelatedCosts(CInt(slueIssuedCheques.EditValue), DB.ConnectionString) < CalcEditValue.Value Then
                            XtraMessageBox.Show("برای این تراکنش مبلغ قابل برداشت از چک کمتر از مبلغ مورد نظر میباشد", "پیام", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If
                    End If
                    If TransactionID = 0 Then
                        Dim r = ExtraTransactions.AddWithdraw(transaction, CurrentUserID, DB.ConnectionString)
                    Else
                        Dim r = ExtraTransactions.EditWithdraw(transaction, CurrentUserID, DB.ConnectionString)
                    End If
                End If
                ' The dialog closes with DialogResult.Yes, not OK, so callers must test for Yes.
                Me.DialogResult = DialogResult.Yes
                Me.Close()
            End If
        Catch ex As Exception
            ' The add and edit routines can throw with the message "150", "151" or "152", and each
            ' of these codes gets its own message; any other exception shows its raw text.
            If ex.Message = "150" Then
                XtraMessageBox.Show("برای این تراکنش مبلغ قابل برداشت از چک کمتر از مبلغ مورد نظر میباشد", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            ElseIf ex.Message = "151" Then
                XtraMessageBox.Show(" مبلغ چک و حواله از سقف مجاز (2000000) تجاوز کرده است. لطفا یک مبلغ معتبر و زیر سقف مجاز وارد کنید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            ElseIf ex.Message = "152" Then
                XtraMessageBox.Show("مبلغ تراکنش از حدود مجاز برای کاربر جاری تجاوز می کند.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                XtraMessageBox.Show(String.Format("{0} : {1}", "بروز خطا", ex.Message), "پیغام خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' This repeats the preview from the account handler so that the projected balance follows
    ''' changes to either the amount or the account.
    ''' </summary>
    Private Sub CalcEditValue_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEditValue.EditValueChanged
        If Not IsNothing(cmbAccounts.EditValue) Then
            If rdgrpTransactionType.SelectedIndex = 1 Then
                If CalcEditValue.EditValue > 0 Then
                    Dim Mojodi As Double = Statistics.LoadMojodi(CInt(cmbAccounts.EditValue), DB.ConnectionString, Core.ChequeStatus.None, "")
                    lblMojodiAfter.Text = "موجودی حساب پس از برداشت : " & Convert.ToDouble(Mojodi - CalcEditValue.EditValue).ToString("n0") & " ریال"
                    FlyoutPanel2.ShowBeakForm()
                End If
            End If
        End If
    End Sub
End Class
