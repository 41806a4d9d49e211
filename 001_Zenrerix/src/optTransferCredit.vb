' Moves credit from one person to another and previews both balances before the move. Loading
' fills both person selectors, and it selects a given source person if one is set. Choosing a
' person shows that person's available credit, which is the stored credit minus the credit locked
' for transfers, never below zero. Each change to the amount updates the projected new balances.
' An amount above the source's available credit is refused. The transfer button checks the input,
' saves a Payments record through TransferCredit, clears the inputs and reloads both balances.
Imports Zenrerix.Core.Access
Imports Zenrerix.Core
Imports DevExpress.XtraEditors

Public Class optTransferCredit
    ''' <summary>
    ''' True while the two selectors load their lists, then False.
    ''' </summary>
    Public loading As Boolean = True
    ''' <summary>
    ''' Set this before the form loads. A positive value becomes the source selection, and zero
    ''' means no selection.
    ''' </summary>
    Public PreselectedPersonId As Integer = 0

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub optTransferCredit_Load(sender As Object, e As EventArgs) Handles Me.Load
        loading = True
        ' Both selectors get the same arguments, so they offer the same list of people.
        PersonSelectorSource.LoadData(PersonListScheme.DefaultScheme, False, 0, False, "", persons.UnitCodeType.All, 0, 0, False, PersonType.All, True, PersonType.All, True, False)
        PersonSelectorTarget.LoadData(PersonListScheme.DefaultScheme, False, 0, False, "", persons.UnitCodeType.All, 0, 0, False, PersonType.All, True, PersonType.All, True, False)
        loading = False

        ' Setting EditValue raises the source selector's EditValueChanged event, which fills in
        ' the source's available credit.
        If PreselectedPersonId > 0 Then
            Me.PersonSelectorSource.EditValue = Me.PreselectedPersonId
        End If
    End Sub

    Private Sub btnTransfer_Click(sender As Object, e As EventArgs) Handles btnTransfer.Click
        Try


            ' A zero amount or an empty party stops here, before the validation provider runs.
            If CalcEditAmount.Value <= 0 Or IsNothing(PersonSelectorSource.EditValue) Or PersonSelectorSource.EditValue = 0 Or IsNothing(PersonSelectorTarget.EditValue) Or PersonSelectorTarget.EditValue = 0 Then
                XtraMessageBox.Show("لطفا طرف حساب‌ها و مبلغ انتقال را وارد کنید", "خطا در ورود اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            ElseIf DxValidationProvider1.Validate Then
                ' The source and the target must be different people.
                If PersonSelectorSource.EditValue = PersonSelectorTarget.EditValue Then
                    XtraMessageBox.Show("انتقال اعتبار به همان طرف حساب امکان پذیر نیست", "خطا در ورود اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                Dim pymnts As New Payments
                ' The account comes from the "cash_paying_account_nid" setting, with "0" passed as
                ' the fallback.
                pymnts.AccountID = Convert.ToInt32(A.l.SettingValue("cash_paying_account_nid", "0"))
                pymnts.Amount = CDbl(CalcEditAmount.EditValue)
                ' When the comment box is empty, a comment is built from the two people's names.
                If MemoExEditComment.Text.Length = 0 Then
                    pymnts.Comments = "انتقال اعتبار از " + PersonSelectorSource.PersonName + " به " + PersonSelectorTarget.PersonName
                Else
                    pymnts.Comments = MemoExEditComment.Text
                End If
                pymnts.Date = PersianTools.GetPersianDate(Now)
                pymnts.payMethod = PayMethods.CreditTransfer
                ' The payment belongs to the source person, and the target id and the current user
                ' id go to TransferCredit.
                pymnts.PersonID = PersonSelectorSource.EditValue
                pymnts.TransferCredit(PersonSelectorTarget.EditValue, A.k.UserId, DB.ConnectionString)
                lblMessage.Text = "اعتبار با موفقیت منتقل شد"
                lblMessage.ForeColor = Color.Green
                FlyoutPanel1.ShowPopup()
                ' The inputs are cleared after success, and both balances are reloaded so the
                ' boxes show the new figures.
                CalcEditAmount.Text = "0"
                MemoExEditComment.Text = ""


                Call RefreshSelectedPersonCredit()
                Call RefreshTargetPersonCredit()
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("{0}: {1}", "خطا", ex.Message), "پیغام", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub RefreshTargetPersonCredit() Handles PersonSelectorTarget.EditValueChanged
        Try
            Dim p As Person = persons.GetPerson(PersonSelectorTarget.EditValue, DB.ConnectionString)
            ' Available credit is the person's credit minus the amount locked for credit transfer.
            ' For example, credit 500 with 200 locked gives 300, and credit 100 with 150 locked
            ' gives 0.
            Dim lockedAmount As Double = CreditLockUnlock.GetLockedCreditAmountOf(p.Id, -1, CreditLockType.CreditTransfer, DB.ConnectionString, "")
            Dim availableAmount As Double = p.Credit - lockedAmount
            If availableAmount < 0 Then availableAmount = 0
            txtOldCreditTarget.Text = availableAmount
            ' The target's projection is recomputed with the current amount, so changing the
            ' target keeps the preview correct.
            txtNewCreditTarget.EditValue = CDbl(txtOldCreditTarget.Text) + Convert.ToDouble(CalcEditAmount.Value)
            CalcEditAmount.Focus()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("{0}: {1}", "خطا", ex.Message), "پیغام", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub RefreshSelectedPersonCredit() Handles PersonSelectorSource.EditValueChanged
        Try
            Dim p As Person = persons.GetPerson(PersonSelectorSource.EditValue, DB.ConnectionString)
            Dim lockedAmount As Double = CreditLockUnlock.GetLockedCreditAmountOf(p.Id, -1, CreditLockType.CreditTransfer, DB.ConnectionString, "")
            Dim availableAmount As Double = p.Credit - lockedAmount
            If availableAmount < 0 Then availableAmount = 0
            txtOldCreditSource.Text = availableAmount
            ' The amount resets whenever the source changes, because the limit checked in
            ' EditValueChanging depends on the source's available credit.
            CalcEditAmount.Value = 0
            CalcEditAmount.Text = ""
            CalcEditAmount.Focus()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("{0}: {1}", "خطا", ex.Message), "پیغام", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub CalcEditAmount_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEditAmount.EditValueChanged
        ' If the source has 300, the amount is 120 and the target has 50, the projections are 180
        ' and 170.
        txtNewCreditSource.EditValue = CDbl(txtOldCreditSource.Text) - Convert.ToDouble(CalcEditAmount.Value)
        txtNewCreditTarget.EditValue = CDbl(txtOldCreditTarget.Text) + Convert.ToDouble(CalcEditAmount.Value)
    End Sub

    Private Sub CalcEditAmount_EditValueChanging(sender As Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles CalcEditAmount.EditValueChanging
        ' An empty value is let through, so clearing the field is never blocked.
        If e.NewValue IsNot Nothing AndAlso e.NewValue.ToString <> "" Then

            ' Cancelling keeps the previous value. With 300 available, 350 is refused and a red
            ' message appears, while exactly 300 is accepted.
            If Convert.ToDouble(e.NewValue) > txtOldCreditSource.EditValue Then
                e.Cancel = True

                lblMessage.Text = "موجودی کافی نیست"
                lblMessage.ForeColor = Color.Red
                FlyoutPanel1.ShowPopup()

            Else

                ' The popup hides only for a positive amount, so a zero amount leaves any message
                ' showing.
                If Convert.ToDouble(e.NewValue) > 0 Then
                    FlyoutPanel1.HidePopup()
                End If


            End If

        End If
    End Sub
End Class
