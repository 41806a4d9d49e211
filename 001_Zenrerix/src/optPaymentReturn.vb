' Returns money from a person's stored credit to them, recording it as a payment through the core
' Payments class. Load fills the account list, applies setting-driven rules and loads the person
' selector. Picking a person sets the returnable credit, which is the person's credit less any
' locked amount, floored at zero. Every typed amount is checked against that figure before it is
' accepted. The pay button builds a Payments record from the form, calls ReturnMoney, then clears
' the inputs and re-reads the person's credit.
Imports PersianDatePicker
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Public Class optPaymentReturn
	''' <summary>
	''' Set true at the start of Load and false at its end; no handler in this form reads it.
	''' </summary>
	Public loading As Boolean = True
	''' <summary>
	''' A caller may set this before showing the form; values above zero are selected at the end of
	''' Load.
	''' </summary>
	Public PreselectedPersonId As Integer = 0
	Private Sub btnClose_Click(sender As Object, e As System.EventArgs) Handles btnClose.Click
		Me.Close()
	End Sub

	Private Sub btnPay_Click(sender As Object, e As System.EventArgs) Handles btnPay.Click

		' Rejects a zero or negative amount, and rejects the third pay kind (a cheque) when no
		' cheque is picked.
		If CalcEditMoney.Value <= 0 Or (rdrgrpPayKind.SelectedIndex = 2 And IsNothing(SearchLookUpEditCheques.EditValue)) = True Then
			XtraMessageBox.Show("زوج های بستانکار یا بدهکار وارد شده صفر نمی باشد", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
			Exit Sub
		End If

		Try
			' Nothing is saved unless every rule in DxValidationProvider1 passes, including the
			' account rule that Load may add.
			If DxValidationProvider1.Validate = True Then

				Dim PayData As New Zenrerix.Core.Access.Payments

				' When no account is chosen, AccountID is left at whatever default Payments gives
				' it.
				If Not IsNothing(cmbAccounts.EditValue) Then
					PayData.AccountID = CInt(cmbAccounts.EditValue)
				End If
				PayData.Amount = CalcEditMoney.EditValue

				If rdrgrpPayKind.SelectedIndex = 2 Then
					PayData.ChequeNumber = SearchLookUpEditCheques.EditValue
				End If
				' An empty memo falls back to the selected person's display text, so the record
				' always carries some description.
				If MemoExEdit1.Text.Length = 0 Then
					PayData.Comments = PersonSelector1.Text
				Else
					PayData.Comments = MemoExEdit1.Text
				End If
				PayData.Date = PersianDatePicker1.PersianText.Text
				PayData.payMethod = CInt(rdrgrpPayKind.EditValue)
				PayData.PersonID = PersonSelector1.EditValue
				PayData.RefNumber = txtRefNo.Text

				' A source id is copied only when its lookup has a value and the matching
				' money-source option is chosen, so a stale pick on a hidden lookup is ignored.
				If Not IsNothing(slueRecMoneys.EditValue) Then
					If rdrgrpMoneySource.SelectedIndex = 1 Then
						PayData.SrcRecMoneyId = CInt(slueRecMoneys.EditValue)
					End If
				End If

				If Not IsNothing(slueAccTransfers.EditValue) Then
					If rdrgrpMoneySource.SelectedIndex = 2 Then
						PayData.SrcAccountTransferId = CInt(slueAccTransfers.EditValue)
					End If
				End If

				' The fee is set only when positive and otherwise left at the Payments default.
				If CalcEditKarmozd.Value > 0 Then
					PayData.WageAmount = CDbl(CalcEditKarmozd.Value)
				End If

				' Saves the return under the current user; any failure skips the reset below and
				' goes to the Catch.
				PayData.ReturnMoney(A.k.UserId, A.l.Connection.ConnectionString)

				lblMessage.Text = "اعتبار مالی با موفقیت برگشت خورد"
				lblMessage.ForeColor = Color.Green
				FlyoutPanel1.ShowPopup()
				CalcEditMoney.Text = "0"
				txtRefNo.Text = ""
				SearchLookUpEditCheques.EditValue = Nothing
				MemoExEdit1.Text = ""

				' Called directly to refresh the shown credit after the return; it also zeroes the
				' amount and moves focus back to it.
				PersonSelector1_EditValueChanged()
			End If

		Catch ex As Exception
			' Two exception messages from ReturnMoney get their own warnings about the bank card;
			' any other message is shown as a general failure.
			If ex.Message = "این فرد کارت بانکی فعال ندارد" Then
				XtraMessageBox.Show("کارت بانکی خود را فعال و سپس دوباره پرداخت نمائید", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
			ElseIf ex.Message = "پرداخت با موفقیت انجام شد. سپس این ارتقاء را انجام دهید" Then
				XtraMessageBox.Show("کارت بانکی با موفقیت فعال شد. یک بار دیگر پرداخت خود را انجام دهید", "هشدار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
			Else
				XtraMessageBox.Show(String.Format("خطا در عملیات : {1}", "عملیات ناموفق", ex.Message), "عملیات ناموفق", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
			End If
		End Try

	End Sub

	Private Sub CalcEditCredit_EditValueChanged(sender As Object, e As System.EventArgs) Handles CalcEditMoney.EditValueChanged
		If String.IsNullOrEmpty(txtOldCredit.Text) Then
			Exit Sub
		End If
		' New credit is old credit minus the entered amount, for example 300 - 120 = 180. It is
		' skipped until a person has filled the old credit box.
		Dim newcredit As Double = CDbl(txtOldCredit.Text) - Convert.ToDouble(CalcEditMoney.Value)
		txtNewCredit.EditValue = newcredit
	End Sub

	''' <summary>
	''' Only the third option (cheque) turns off the reference number, and it turns on the cheque
	''' lookup only when an account is already picked, since cheques are listed per account.
	''' </summary>
	Private Sub rdrgrpPayKink_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rdrgrpPayKind.SelectedIndexChanged
		Select Case rdrgrpPayKind.SelectedIndex
			Case 0
				lciCheques.Enabled = False
				lciRefNo.Enabled = True
			Case 1
				lciCheques.Enabled = False
				lciRefNo.Enabled = True
			Case 2
				If cmbAccounts.SelectedIndex > -1 Then
					lciCheques.Enabled = True
				End If
				lciRefNo.Enabled = False
			Case 3
				lciCheques.Enabled = False
				lciRefNo.Enabled = True
		End Select
	End Sub


	Private Sub CalcEditMoney_EditValueChanging(sender As Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles CalcEditMoney.EditValueChanging
		If IsNothing(e.NewValue) OrElse e.NewValue.ToString = "" Then
			Exit Sub
		End If

		' Cancels any amount above the returnable credit, for example 350 against 300, so the edit
		' keeps its old value and a red message appears. A valid positive amount hides the
		' message.
		If Convert.ToDouble(e.NewValue) > txtOldCredit.EditValue Then
			e.Cancel = True
			lblMessage.Text = "مبلغ موجود در اعتبار مشتری برای برگشت پرداخت کافی نیست"
			lblMessage.ForeColor = Color.Red
			FlyoutPanel1.ShowPopup()
		Else
			If Convert.ToDouble(e.NewValue) > 0 Then
				FlyoutPanel1.HidePopup()
			End If
		End If
	End Sub


	Private Sub PaymentForm_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
		loading = True

		cmbAccounts.Properties.Items.Clear()

		' Each account becomes a combo item that shows the name and stores the Id, so EditValue
		' elsewhere holds an account Id.
		Dim accounts As List(Of Zenrerix.Core.Access.Account) = Zenrerix.Core.Access.Accounts.GetAccounts(A.l.Connection.ConnectionString, True)
		For i As Integer = 0 To accounts.Count - 1

			Dim image As New DevExpress.XtraEditors.Controls.ImageComboBoxItem

			image.Description = accounts(i).Name
			image.Value = accounts(i).Id

			cmbAccounts.Properties.Items.Add(image)

		Next


		' Under this setting value, choosing an account becomes a validation rule. With exactly
		' one account, it is selected ahead of time.
		If A.l.SettingValue(A.i.hh(93055), "") = "خاموش" Then
			Dim ValidartionRule As New ConditionValidationRule
			ValidartionRule.ConditionOperator = ConditionOperator.IsNotBlank
			ValidartionRule.ErrorText = "مبلغ وارده شده نمی تواند کوچکتر یا مساوی با صفر باشد"
			DxValidationProvider1.SetValidationRule(Me.cmbAccounts, ValidartionRule)
			If accounts.Count = 1 Then
				Me.cmbAccounts.SelectedIndex = 0
			End If
		End If

		' Starts on the first pay kind, which also sets the cheque and reference items through the
		' SelectedIndexChanged handler.
		rdrgrpPayKind.SelectedIndex = 0

		If A.l.SettingValue(A.i.hh(32411), A.i.hh(7209)) = A.i.hh(7209) Then
			lciKarmozd.Enabled = False
		End If

		' Loads the selector limited to students before the optional preselection below.
		PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, A.i.hh(3919), 0, 0, 0, False, Zenrerix.Core.PersonType.Student, True, Zenrerix.Core.PersonType.Student, True, False)

		loading = False
		' Done after loading is cleared; setting EditValue fires PersonSelector1_EditValueChanged,
		' which fills the old credit.
		If PreselectedPersonId > 0 Then
			PersonSelector1.EditValue = PreselectedPersonId
		End If
	End Sub

	''' <summary>
	''' Lists the chosen account's issued cheques; it needs an account selected, because EditValue
	''' is passed through CInt.
	''' </summary>
	Public Sub LoadCheques()
		Dim dt As DataTable = Zenrerix.Core.Access.IssuedCheques.LoadIssuedCheques(A.l.Connection.ConnectionString, CInt(cmbAccounts.EditValue), 0, True, "", "", "", "", "", "", True, False)
		SearchLookUpEditCheques.Properties.DataSource = dt
	End Sub

	''' <summary>
	''' A new account reloads both per-account lists, cheques and account transfers, with a wait
	''' dialog shown while the transfers load.
	''' </summary>
	Private Sub cmbAccounts_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbAccounts.SelectedIndexChanged
		If Not IsNothing(cmbAccounts.EditValue) = True Then

			If rdrgrpPayKind.SelectedIndex = 2 Then
				lciCheques.Enabled = True
			End If

			LoadCheques()

			Dim frm As New DevExpress.Utils.WaitDialogForm(A.i.hh(101466), A.i.hh(46922))


			slueAccTransfers.Properties.DataSource = Zenrerix.Core.Access.AccountTransfer.List(A.l.Connection.ConnectionString, 0, CInt(cmbAccounts.EditValue))


			frm.Close()

		End If

	End Sub

	Private Sub SearchLookUpEditCheques_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchLookUpEditCheques.ButtonClick
		If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus Then
			Dim frmIssuedChequesAdd As New optIssuedChequesAdd
			frmIssuedChequesAdd.AccountID = CInt(cmbAccounts.EditValue)
			If frmIssuedChequesAdd.ShowDialog = Windows.Forms.DialogResult.OK Then

				LoadCheques()
				' After a cheque is added, the list is reloaded first so that the new id can be
				' selected.
				SearchLookUpEditCheques.EditValue = frmIssuedChequesAdd.ChqueID

			End If
		End If
	End Sub

	Private Sub PersonSelector1_EditValueChanged() Handles PersonSelector1.EditValueChanged
		Dim person As Zenrerix.Core.Access.Person = Zenrerix.Core.Access.Persons.GetPerson(PersonSelector1.EditValue, A.l.Connection.ConnectionString)
		' Returnable credit is credit minus locked amount: credit 500 with 200 locked gives 300,
		' and with 600 locked gives -100, which becomes 0.
		Dim lockedAmount As Double = Zenrerix.Core.Access.CreditLockUnlock.GetLockedCreditAmountOf(person.Id, -1, Zenrerix.Core.CreditLockType.Unknown, A.l.Connection.ConnectionString, "")
		Dim lockedCredit As Double = person.Credit - lockedAmount
		If lockedCredit < 0 Then lockedCredit = 0
		txtOldCredit.Text = lockedCredit
		' Clears the amount so a value typed for the previous person cannot carry over.
		CalcEditMoney.Value = 0
		CalcEditMoney.Text = ""
		CalcEditMoney.Focus()
	End Sub

	''' <summary>
	''' The first option hides both source lookups, the second shows received payments with a tip,
	''' and the third shows account transfers.
	''' </summary>
	Private Sub rdrgrpMoneySource_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rdrgrpMoneySource.SelectedIndexChanged
		Select Case rdrgrpMoneySource.SelectedIndex
			Case 0
				lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
				lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
				lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
			Case 1
				lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
				lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
				lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
				' Received payments are fetched only while the data source is empty, so later
				' switches reuse the first result.
				If IsNothing(slueRecMoneys.Properties.DataSource) Then
					Dim frm As New DevExpress.Utils.WaitDialogForm(A.i.hh(101466), A.i.hh(46922))
					slueRecMoneys.Properties.DataSource = Zenrerix.Core.Access.Payments.ListPayments(A.i.hh(30026), A.i.hh(74769), A.i.hh(24693), A.i.hh(4797), A.i.hh(99465), A.i.hh(4846), A.i.hh(47522), False, "", "", Zenrerix.Core.ChequeStatus.VusoolShodeh, False, A.i.hh(99468), New ArrayList, A.i.hh(99465), A.i.hh(99521), A.i.hh(3919), A.l.Connection.ConnectionString, 0, 0, False, True, "", "", "", "", "", True, False, "", True, True, Zenrerix.Core.PayMethods.All, False, False)
					frm.Close()
				End If
			Case 2
				lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
				lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
				lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
		End Select
	End Sub

	''' <summary>
	''' The ellipsis button opens the transfer dialog and then reloads the current account's
	''' transfers, whatever the dialog result.
	''' </summary>
	Private Sub slueAccTransfers_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles slueAccTransfers.ButtonClick
		If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
			Dim frmAccountTransfer As New optAccountTransfer
			frmAccountTransfer.ShowDialog()
			Dim frm As New DevExpress.Utils.WaitDialogForm(A.i.hh(101466), A.i.hh(46922))
			slueAccTransfers.Properties.DataSource = Zenrerix.Core.Access.AccountTransfer.List(A.l.Connection.ConnectionString, 0, CInt(cmbAccounts.EditValue))
			frm.Close()
		End If
	End Sub

	''' <summary>
	''' When checked, the account comes from a stored setting and the account item is locked;
	''' unchecking only unlocks it.
	''' </summary>
	Private Sub chkUseTahator_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkUseTahator.CheckedChanged
		If chkUseTahator.Checked = True Then
			cmbAccounts.EditValue = Convert.ToInt32(A.l.SettingValue(A.i.hh(7182), A.i.hh(7209)))
			lciAccount.Enabled = False
		Else
			lciAccount.Enabled = True
		End If
	End Sub

	''' <summary>
	''' Swaps raw values in one grid column for display text. Exceptions are swallowed so one bad
	''' value cannot stop the grid from drawing.
	''' </summary>
	Private Sub GridView5_CustomColumnDisplayText(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles GridView5.CustomColumnDisplayText
		Try
			If e.Column.FieldName = A.i.hh(99729) Then
				Select Case e.Value
					Case A.i.hh(101591)
						e.DisplayText = A.i.hh(99779)
					Case A.i.hh(101600)
						e.DisplayText = A.i.hh(38196)
					Case A.i.hh(101609)
						e.DisplayText = A.i.hh(38221)
					Case A.i.hh(4407)
						e.DisplayText = A.i.hh(99744)
					Case A.i.hh(101622)
						e.DisplayText = A.i.hh(1689)
					Case A.i.hh(101651)
						e.DisplayText = A.i.hh(101678)
					Case A.i.hh(101717)
						e.DisplayText = A.i.hh(101730)
					Case A.i.hh(69646)
						e.DisplayText = A.i.hh(101757)
					Case A.i.hh(101790)
						e.DisplayText = A.i.hh(7156)
				End Select
			End If
		Catch ex As Exception

		End Try
	End Sub
End Class
