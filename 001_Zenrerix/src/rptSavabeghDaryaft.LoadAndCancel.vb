' Handles a form that lists received-money records: when it loads, it restores filter and display
' options from app settings. It can also apply a preselected account, cheque status, period and
' person, and then run the list. The user can cancel one selected record after a chain of
' confirmations, and the IsCancel grid column shows text labels in place of numeric codes. Both
' the search-at-load path and a successful cancellation refresh the results through
' btnList.PerformClick, so the listing logic stays in that button's handler. IsLoading stays set
' while settings and preselected filters are applied, and is cleared before the final refresh or
' the default period choice.
Imports DevExpress.XtraGrid.Views.Grid
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

Partial Public Class rptSavabeghDaryaft
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub GridViewRecMoneys_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles GridViewRecMoneys.CustomColumnDisplayText
        Try
            ' Only the IsCancel column is relabelled. Codes outside 1 to 9 fall through the Select
            ' Case and keep the grid's default text, and so does any exception here.
            If e.Column.FieldName = "IsCancel" Then
                Select Case e.Value
                    Case "1"
                        e.DisplayText = "لغو سند"
                    Case "2"
                        e.DisplayText = "دارای اشکال"
                    Case "3"
                        e.DisplayText = "دارای اشکال و لغو سند"
                    Case "4"
                        e.DisplayText = "ابطال سند دریافت جدید"
                    Case "5"
                        e.DisplayText = "ابطال سند پرداخت"
                    Case "6"
                        e.DisplayText = "اسناد اصلاح شده"
                    Case "7"
                        e.DisplayText = "ابطال اسناد اصلاح شده"
                    Case "8"
                        e.DisplayText = "سند صورت وضعیت پیمانکار"
                    Case "9"
                        e.DisplayText = "سند سپرده محکومیتی"
                End Select
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Dim result As DialogResult
        ' Exactly one selected row is required. Zero rows and several rows each get their own
        ' error message, and nothing is cancelled.
        If GridViewRecMoneys.SelectedRowsCount < 1 Then
            result = DevExpress.XtraEditors.XtraMessageBox.Show(My.Resources.RowNotSelected, My.Resources.ErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        ElseIf GridViewRecMoneys.SelectedRowsCount > 1 Then
            result = DevExpress.XtraEditors.XtraMessageBox.Show(My.Resources.singleRowMustBeSelected, My.Resources.ErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        ' A ResidNo of -1 marks a row that this handler refuses to change.
        If GridViewRecMoneys.GetFocusedRowCellValue(colResidNo) = -1 Then
            result = DevExpress.XtraEditors.XtraMessageBox.Show(My.Resources.disallowedChangeFiche, My.Resources.ErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        If GridViewRecMoneys.GetFocusedRowCellValue(colisCancel) = True Then
            result = DevExpress.XtraEditors.XtraMessageBox.Show(My.Resources.duplicateCancel, My.Resources.ErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If


        ' The whole cancellation runs only when the Money cell holds a value. A DBNull amount ends
        ' the handler with no message at all.
        If IsDBNull(GridViewRecMoneys.GetFocusedRowCellValue(colMoney)) = False Then
            ' Every confirmation defaults to Button3 (Cancel), so pressing Enter never confirms.
            ' Any answer other than Yes aborts before anything is written.
            result = DevExpress.XtraEditors.XtraMessageBox.Show(My.Resources.receiptCancelConfirm, My.Resources.confirmTitle, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
            If result <> Windows.Forms.DialogResult.Yes Then Exit Sub
            Dim RecMoneyID As Integer = CInt(GridViewRecMoneys.GetFocusedRowCellValue(colID))
            ' The confirmations escalate. The cheque question is asked only for records with a
            ' cheque, and the expense-payment check runs only inside that branch. A record without
            ' a cheque therefore needs a single Yes, while a cheque that was used in an expense
            ' payment needs three.
            If ReceivedMoneys.HasCheque(RecMoneyID, conn.ConnectionString) Then
                result = DevExpress.XtraEditors.XtraMessageBox.Show(My.Resources.receiptWithChequeDeleteConfirm, My.Resources.confirmTitle, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                If result <> Windows.Forms.DialogResult.Yes Then Exit Sub
                If ReceivedMoneys.UsedInExpensePayment(RecMoneyID, conn.ConnectionString) Then
                    result = DevExpress.XtraEditors.XtraMessageBox.Show(My.Resources.receiptUsedInExpensePaymentConfirm, My.Resources.confirmTitle, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                    If result <> Windows.Forms.DialogResult.Yes Then Exit Sub
                End If


            End If
            Try
                ' The cancellation is stamped with the current Persian date and the user id. The
                ' flyout and the list refresh are reached only if CancelPayment returns without
                ' throwing, so a failed cancel leaves the grid as it was.
                Payments.CancelPayment(RecMoneyID, PersianTools.GetPersianDate(Now), A.k.UserId, conn.ConnectionString)
                FlyoutPanel1.ShowPopup()
                btnList.PerformClick()
            Catch ex As Exception
                ' Errors are told apart by exact message text against the ErrorMessage constants.
                ' Any unmatched message is shown to the user as raised.
                Select Case ex.Message
                    Case ErrorMessage.payment_in_this_period_is_registered
                        result = DevExpress.XtraEditors.XtraMessageBox.Show(My.Resources.paymentInPeridIsRegistered, My.Resources.errorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    Case ErrorMessage.date_of_cancel_is_before_last_data_of_calculate_cancel_entry_impossible
                        DevExpress.XtraEditors.XtraMessageBox.Show(My.Resources.receiptCancel__calculateBeforeTransaction, My.Resources.errorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Case Else
                        result = DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                End Select

            End Try
        End If
    End Sub

    Private currentPersonId As Object
    Private Sub rptSavabeghDaryaft_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' IsLoading is raised before the settings below change toggles and selections, and it
        ' stays raised until one of the two branches at the end clears it.
        IsLoading = True
        ' The stored default person is kept here for the comparison with preselectedperson further
        ' down.
        currentPersonId = cn.GetAppSetting("DefaultPerson", "")

        Try
            Dim tmpsetting As String

            ' Each toggle is switched on only when its stored value equals My.Resources.Yes
            ' exactly. A missing setting defaults to Yes, so that toggle starts on.
            tmpsetting = cn.GetAppSetting("showAllChecks", My.Resources.Yes)
            If tmpsetting = My.Resources.Yes Then
                tsCheckChequeDate.IsOn = True
            Else
                tsCheckChequeDate.IsOn = False
            End If

            ' Only a value equal to toChequeDate selects index 0. Any other stored text selects
            ' index 1.
            tmpsetting = cn.GetAppSetting("chequeDateType", My.Resources.toChequeDate)
            If tmpsetting = My.Resources.toChequeDate Then
                rdgrpChequeDateType.SelectedIndex = 0
            Else
                rdgrpChequeDateType.SelectedIndex = 1
            End If

            tmpsetting = cn.GetAppSetting("WithAccountTransfer", My.Resources.Yes)
            If tmpsetting = My.Resources.Yes Then
                tsWithAccountTransfer.IsOn = True
            Else
                tsWithAccountTransfer.IsOn = False
            End If

            tmpsetting = cn.GetAppSetting("PrintPenaltiesAsOneRecord", My.Resources.Yes)
            If tmpsetting = My.Resources.Yes Then
                tsPrintPenaltiesAsOneRecord.IsOn = True
            Else
                tsPrintPenaltiesAsOneRecord.IsOn = False
            End If

            tmpsetting = cn.GetAppSetting("printEachDuesKindAsOneRecord", My.Resources.Yes)
            If tmpsetting = My.Resources.Yes Then
                tsPrintEachDuesKindAsOneRecord.IsOn = True
            Else
                tsPrintEachDuesKindAsOneRecord.IsOn = False
            End If


            MemoExEditSMSText.Text = cn.GetAppSetting("SendSMSInvoiceText", My.Resources.MsgPattern)
            btnPattern.Text = cn.GetAppSetting("SendSMSPattern", "")

            ' This setting is compared with the literal "True", not with a resource string, so any
            ' other value hides the auto filter row.
            If cn.GetAppSetting("ShowAutoFilterRow", "False") = "True" Then
                GridViewRecMoneys.OptionsView.ShowAutoFilterRow = True
            Else
                GridViewRecMoneys.OptionsView.ShowAutoFilterRow = False
            End If

            ' Without cancel-entry access for received moneys, the cancel item is hidden, so
            ' btnCancel_Click cannot be reached from the layout.
            If Not Security.GetAccess(ModuleName.ReceivedMoneys, Core.AccessType.CancelEntry, conn.ConnectionString) Then
                lciCancel.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If


            PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, My.Resources.AllPeople, 0, 0, 0, False, PersonType.Applicant, True, PersonType.Applicant, True, False)


        Catch ex As Exception
            ' An exception anywhere in this block shows the load error and skips the remaining
            ' settings. For example, a failure at chequeDateType leaves the later toggles at their
            ' designer values, while the account list below still loads because it sits outside
            ' the Try.
            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(My.Resources.LoadFormError, My.Resources.ExternalForm, ex.Message), My.Resources.ErrorLoadForm, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try


        cmbAccounts.Properties.Items.Clear()
        Dim MyAccounts As List(Of Account) = Accounts.GetAccounts(conn.ConnectionString, False)
        ' The "all accounts" entry carries value 0 and is added first; each real account follows
        ' with its Id as value. Setting EditValue to 0 then selects the "all" entry.
        Dim Index1 As Integer = cmbAccounts.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem With {.Description = My.Resources.AllAccounts, .Value = 0})
        For i As Integer = 0 To MyAccounts.Count - 1
            Dim newItem1 As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
            newItem1.Description = MyAccounts(i).Name
            newItem1.Value = MyAccounts(i).Id

            Dim Index As Integer = cmbAccounts.Properties.Items.Add(newItem1)
        Next
        cmbAccounts.EditValue = 0

        If Me.SearchAtLoad Then
            cmbAccounts.EditValue = preselectedaccount
            ' A preselected account forces the account-transfer toggle on, and no account forces
            ' it off, overriding the saved setting.
            If preselectedaccount > 0 Then tsWithAccountTransfer.IsOn = True Else tsWithAccountTransfer.IsOn = False
            ' Each of the three listed cheque statuses overrides the restored cheque toggle and
            ' date type. Any other value keeps the restored settings.
            Select Case chequeStatus
                Case Core.ChequeStatus.all
                    tsCheckChequeDate.IsOn = False
                Case Core.ChequeStatus.NotCash
                    tsCheckChequeDate.IsOn = True
                    rdgrpChequeDateType.SelectedIndex = 0
                Case Core.ChequeStatus.NotCash_DueDate
                    tsCheckChequeDate.IsOn = True
                    rdgrpChequeDateType.SelectedIndex = 1
            End Select

            ' A month takes precedence over a duration range. Both cases select period index 6,
            ' the index used in every path that writes the From date text directly.
            If month <> "" Then
                cmbPeriod.SelectedIndex = 6
                PersianDatePickerFrom.PersianText.Text = month & " - ماه"
                PersianDatePickerTo.PersianText.Text = month & "- ماه"
            ElseIf Me.durationstart.Length > 0 Then
                cmbPeriod.SelectedIndex = 6
                PersianDatePickerFrom.PersianText.Text = durationstart
                PersianDatePickerTo.PersianText.Text = durationEnd
            End If

            If preselectedperson > 0 Then
                PersonSelector1.EditValue = preselectedperson
                ' The period switches to index 7 when no default person is stored or when that
                ' person differs from the preselected one. For example, a stored default of 12
                ' with preselectedperson 12 keeps the period chosen above, but a stored default of
                ' 5 gives index 7.
                If String.IsNullOrEmpty(CStr(Me.currentPersonId)) OrElse Me.currentPersonId <> preselectedperson Then cmbPeriod.SelectedIndex = 7
            End If

            ' IsLoading is cleared before the explicit list refresh, so that refresh is the only
            ' automatic search on this path.
            IsLoading = False
            btnList.PerformClick()
        Else
            ' IsLoading is cleared here, so the period changes below happen with it cleared.
            IsLoading = False
            ' With periodic dates active (the default), a single-character stored period is read
            ' as a combo index, so "3" selects index 3. Any other length, such as a stored date,
            ' selects index 6 and becomes the From date.
            Dim tmpsetting = cn.GetAppSetting("ActivePeriodicDate", My.Resources.Yes)
            If tmpsetting = My.Resources.Yes Then
                Dim lastperiod = cn.GetAppSetting("DefaultReceivesMonturnbundPeriod", "")
                If lastperiod.Length = 1 Then
                    cmbPeriod.SelectedIndex = Convert.ToInt32(lastperiod)
                Else
                    cmbPeriod.SelectedIndex = 6
                    PersianDatePickerFrom.PersianText.Text = lastperiod

                End If
            Else
                ' With periodic dates off, the From date is fetched from
                ' Database.GetMinimumTransactionDate, which is given the current To date text and
                ' the connection. No list refresh is triggered on this path.
                PersianDatePickerFrom.PersianText.Text = Database.GetMinimumTransactionDate(PersianDatePickerTo.PersianText.Text, conn)
            End If

        End If

    End Sub
End Class
