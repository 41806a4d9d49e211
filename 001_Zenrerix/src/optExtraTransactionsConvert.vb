' Shows one extra transaction and turns it into a received-money record for a payer or into a cost
' entry. The caller sets TransactionID, and the Load handler stores the fetched record in Trans.
' The convert handler reads Trans again to pick the same branch: deposits use the person selector,
' while other transactions use the cost-kind selector. A confirmed conversion ends with
' DialogResult Yes.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess
Imports Persia


Public Class optExtraTransactionsConvert
    ''' <summary>
    ''' Set this before the form loads. Only a value above zero fetches a transaction, and the same
    ''' id is passed to the conversion call.
    ''' </summary>
    Public TransactionID As Integer = 0

    ''' <summary>
    ''' Trans is filled in Load and read in btnConvert_Click, so both handlers always take the same
    ''' deposit or withdrawal branch.
    ''' </summary>
    Private Trans As ExtraTransaction

    Private Sub optExtraTransactionsConvert_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' Each item's Value is the account Id, so assigning an account id to EditValue later
            ' selects that account's name.
            Dim accs As List(Of Account) = Accounts.GetAccounts(LocalSettings.ConnectionString, True)
            For Idx = 0 To accs.Count - 1
                Dim Item = New ImageComboBoxItem
                Item.Description = accs(Idx).Name
                Item.Value = accs(Idx).Id
                Dim s = cmbAccounts.Properties.Items.Add(Item)
            Next


            If TransactionID > 0 Then
                Trans = ExtraTransactions.GetExtraTransaction(TransactionID, LocalSettings.ConnectionString)

                ' Deposits show the payer row and load resource persons. Otherwise the payer row
                ' is hidden and cost kinds are loaded, so only one selector holds data.
                If Trans.IsDeposite Then
                    lblTitle.Text = "محل  پرداخت  قرض الحسنه ی دریافتی "
                    lciAccount.Text = "حساب بانکی:"
                    lciPayKind.Text = "نوع سپرده:"
                    lciCostKind.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, "", 0, 0, 0, False, PersonType.Resources, True, PersonType.Resources, True, False)


                Else
                    lblTitle.Text = "محل  پرداخت  انتقال وجه  داخل نظام بانکی "
                    lciAccount.Text = "حساب متبوع"
                    lciPayKind.Text = "نوع پرداخت"
                    lciPayer.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    CostKindSelector1.LoadData(Core.ExpenseType.UndueBankChargesReceivable)


                End If
                ' An AccountID of zero or less leaves the combo unselected.
                If Trans.AccountID > 0 Then
                    cmbAccounts.EditValue = Trans.AccountID
                End If
                CalcEditValue.EditValue = Trans.Amount
                PersianDatePickerDate.PersianText.Text = Trans.TransDate
                rdrgrpPayKind.EditValue = Convert.ToByte(Trans.payMethod)
                txtRefNo.Text = Trans.RefNo

            End If


        Catch ex As Exception
            ' A failure while loading is shown to the user rather than raised, and the form stays
            ' open with whatever was filled so far.
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub btnConvert_Click(sender As Object, e As EventArgs) Handles btnConvert.Click
        Try

            If Trans.IsDeposite Then

                ' Select Case True runs the first Case whose expression is True. Here the only
                ' case is a missing payer (EditValue 0).
                Select Case True
                    Case PersonSelector1.EditValue = 0

                        DevExpress.XtraEditors.XtraMessageBox.Show("پر کردن فیلد پرداخت کننده الزامی می باشد.", A.i.hh(32396), Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
                        Exit Sub
                End Select
            Else
                ' A zero EditValue means no cost kind was chosen.
                If CostKindSelector1.EditValue = 0 Then
                    Dim Result = DevExpress.XtraEditors.XtraMessageBox.Show("پر کردن فیلد بابت الزامی می باشد.", A.i.hh(32396), Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
                    Exit Sub
                End If
            End If

            ' Only a Yes answer converts. No or Cancel leaves the form open with nothing changed,
            ' since the prompt warns the step cannot be reversed.
            If DevExpress.XtraEditors.XtraMessageBox.Show("تعیین محل پرداخت برای این عملیات قابل برگشت می نمی باشد.  آیا تبدیل انجام شود؟", A.i.hh(32396), Windows.Forms.MessageBoxButtons.YesNoCancel, Windows.Forms.MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                If Trans.IsDeposite Then

                    ExtraTransactions.ConvertDepositToRecMoney(TransactionID, PersonSelector1.EditValue, A.k.UserId, LocalSettings.ConnectionString)
                Else
                    ExtraTransactions.ConvertWithdrawToCost(TransactionID, CostKindSelector1.EditValue, A.k.UserId, LocalSettings.ConnectionString)
                End If

                ' Yes lets the code that opened this dialog tell a finished conversion from a
                ' plain close.
                Me.DialogResult = Windows.Forms.DialogResult.Yes
                Me.Close()

            End If

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Closing here skips conversion, so a modal caller sees Cancel rather than Yes.
        Me.Close()

    End Sub
End Class
