' Records money received from a person. The handler checks the entered date, payer, amount, cheque
' fields and reference number, and asks for confirmation in unusual cases. It then saves the
' payment together with the dues picked in the dues tree and stores the payer's remaining dues
' total against it. For a new payment it then prints or announces the receipt and may add a linked
' expense. Editing the amount runs UpdateAccountRuleAndDues, which spreads old credit plus the
' amount over the dues rows; btnPay_Click later reads those pay values. A nonzero
' unknownrecmoneyidtochange turns the save into a change of an existing unknown payment, after
' which the form closes.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

Partial Public Class optDaryafteVajh
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Both branches pass identical arguments except the first person type filter, which is
    ''' Resident when tsOnlyResidents is on and All otherwise; the units and history toggles are
    ''' forwarded as they are.
    ''' </summary>
    Private Sub LoadPersons(ByVal CheckedValue As Boolean)
        If tsOnlyResidents.IsOn Then
            Me.PersonSelector1.LoadData(PersonListScheme.RecMoneyScheme, CheckedValue, 0, False, A.i.hh(3919), 0, 0, 0, tsOnlyWithUnits.IsOn, PersonType.Resident, True, PersonType.All, tsWithHistory.IsOn, False)
        Else
            Me.PersonSelector1.LoadData(PersonListScheme.RecMoneyScheme, CheckedValue, 0, False, A.i.hh(3919), 0, 0, 0, tsOnlyWithUnits.IsOn, PersonType.All, True, PersonType.All, tsWithHistory.IsOn, False)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This Function Checking Payment Validation After the User pushes Save Button
    ''' </summary>
    Private Sub btnPay_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPay.Click
        ' Every step of the save runs inside this Try, so an exception from a lookup, from rm.Pay
        ' or from printing ends the handler with a message box instead of propagating.
        Try
            ' When checkNewCredit returns False the handler does nothing further and shows no
            ' message of its own.
            If (checkNewCredit()) Then

                ' When the new credit is below the old one, the payment draws on existing credit.
                ' In that case any cheque still availableInBank for this person, dated from the
                ' day after the receipt date through today, blocks the save.
                If txtOldCredit.Text <> A.i.hh(7209) And Convert.ToDouble(txtNewCredit.EditValue) < Convert.ToDouble(txtOldCredit.EditValue) Then
                    Dim rDate As String = PersianTools.GetPersianDate(PersianTools.GetGregorianDate(PersianDatePickerRecDate.PersianText.Text).AddDays(1))

                    Dim tDate As String = PersianTools.GetPersianDate(Today)

                    Dim dtCheck As DataTable = Payments.ListPayments("", "", "", "", "", "", "", False, rDate, tDate, ChequeStatus.availableInBank, True, "", New ArrayList, "", "", A.i.hh(3919), DefaultDbOption.ConnectionString, PersonSelector1.EditValue, 0, False, False, "", "", "", "", "", True, True, "", True, True, PayMethods.Nothing, False, False)

                    If dtCheck.Rows.Count > 0 Then

                        XtraMessageBox.Show(A.i.hh(206449), A.i.hh(32396), MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)

                        Exit Sub

                    End If

                End If

                ' Computed once and reused both by the required-field check below and by the
                ' unknown-payer confirmation.
                Dim checkCompletion As Boolean = checkNewCreditForIncome()

                ' Because And binds tighter than Or, a missing person always blocks, but a zero or
                ' negative amount blocks only while checkCompletion is False. Blank cheque fields
                ' block only for pay kind 2 when no unknown payment is being changed.
                If PersianDatePickerRecDate.PersianText.Text = "" Or _
                    (Me.PersonSelector1.EditValue = 0 Or _
                    Me.CalcEditMoney.Value <= 0 And _
                    checkCompletion = False) Or
                    (rdrgrpPayKind.SelectedIndex = 2 And unknownrecmoneyidtochange = 0 And _
                        (txtChequeNo.Text.Length = 0 Or _
                        cmbBankName.Text.Length = 0 Or _
                        txtAccountOwner.Text.Length = 0 Or _
                        txtBranchName.Text.Length = 0)) Then

                    XtraMessageBox.Show(A.i.hh(32303), A.i.hh(32396), MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)

                    Exit Sub

                End If

                ' When this setting equals the compared value, pay kinds 1 and 3 (transfer and POS
                ' in the expense mapping further down) cannot be saved without a reference number.
                If ReadSetting(A.i.hh(55841), A.i.hh(14568)) = A.i.hh(14471) Then
                    If rdrgrpPayKind.SelectedIndex = 1 Or rdrgrpPayKind.SelectedIndex = 3 Then
                        If txtRefNo.Text = "" Then
                            XtraMessageBox.Show(A.i.hh(55870), A.i.hh(32396), MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)

                            Exit Sub
                        End If
                    End If
                End If

                ' A positive id from IsDuplicatedReferenceId means the reference number was
                ' already used for this date. The earlier receipt's number, date and amount are
                ' shown, and only an explicit Yes continues; No or Cancel abort.
                If txtRefNo.Text.Length > 0 Then
                    Dim dblId As Integer = Nothing
                    dblId = ReceivedMoneys.IsDuplicatedReferenceId(txtRefNo.Text, PersianDatePickerRecDate.PersianText.Text, 0, DefaultDbOption.ConnectionString)
                    If dblId > 0 Then
                        Dim duplicateRecMoney As Zenrerix.DALAccess.EntityClasses.RecMoneyEntity
                        duplicateRecMoney = ReceivedMoneys.GetReceivedMoneyEntity(dblId, DefaultDbOption.ConnectionString)
                        If XtraMessageBox.Show(A.i.hh(206544) & duplicateRecMoney.ResidNo & A.i.hh(99881) & duplicateRecMoney.RecDate & A.i.hh(206627) & duplicateRecMoney.Amount.ToString(A.i.hh(34689)) & A.i.hh(206650), A.i.hh(32396), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) <> Windows.Forms.DialogResult.Yes Then
                            Exit Sub
                        End If
                    End If
                End If

                ' The Persian date texts are compared as strings, so the order is correct only for
                ' equal-width, year-first text. Receipts dated more than two months back, or after
                ' today (next check), need a Yes to continue.
                If PersianDatePickerRecDate.PersianText.Text < PersianTools.GetPersianDate(Now.AddMonths(-2)) Then
                    If XtraMessageBox.Show(A.i.hh(206715), A.i.hh(32396), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) <> Windows.Forms.DialogResult.Yes Then
                        Exit Sub
                    End If
                End If

                If PersianDatePickerRecDate.PersianText.Text > PersianTools.GetPersianDate(Now) Then
                    If XtraMessageBox.Show(A.i.hh(206836), A.i.hh(32396), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) <> Windows.Forms.DialogResult.Yes Then
                        Exit Sub
                    End If
                End If

                ' The setting holds the person id used for unknown payers; choosing any other
                ' person while checkCompletion is False requires confirmation.
                If checkCompletion = False And Me.PersonSelector1.EditValue <> CDbl(ReadSetting(A.i.hh(4543), "")) Then
                    If XtraMessageBox.Show(A.i.hh(206919), A.i.hh(32396), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) <> Windows.Forms.DialogResult.Yes Then
                        Exit Sub
                    End If
                End If

                ' A non-positive amount gets this far only when checkCompletion is True, but it
                ' still needs a Yes.
                If Me.CalcEditMoney.Value <= 0 Then

                    If XtraMessageBox.Show(A.i.hh(207099), A.i.hh(32396), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) <> Windows.Forms.DialogResult.Yes Then
                        Exit Sub
                    End If

                End If

                ' An incomplete expense section does not stop the payment: answering Yes saves the
                ' payment alone, because the expense block after printing needs all three cost
                ' fields filled.
                If lcgCost.Visible = True And _
                    (CostKindSelector1.EditValue = 0 Or _
                    IsNothing(CalcEditCostValue.EditValue) Or
                    GroupSelector1.EditValue = 0) Then
                    If XtraMessageBox.Show(A.i.hh(207202), A.i.hh(32396), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button3) <> Windows.Forms.DialogResult.Yes Then
                        Exit Sub
                    End If
                End If

                If lcgCost.Visible = True And
                    CostKindSelector1.EditValue > 0 And
                    Not IsNothing(CalcEditCostValue.EditValue) And
                    GroupSelector1.EditValue > 0 Then
                    ' A complete expense must cover the received amount. For example, receiving
                    ' 500 with a cost value of 400 is refused, while a cost value of 500 passes.
                    If CalcEditCostValue.EditValue < CalcEditMoney.EditValue Then
                        XtraMessageBox.Show(A.i.hh(207356), A.i.hh(51755), MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If
                End If

                Dim noDues As Boolean = True

                Dim duesToPay As List(Of Due) = New List(Of Due)

                ' Only rows with a positive pay value become Due items carrying id, dues type and
                ' the applied amount; rows left at zero by SetAllDuesToEntireValue are not sent.
                For index As Integer = 0 To Me.trlsDues.Nodes.Count - 1
                    If Me.trlsDues.Nodes(index).GetValue(trlscolPayValue) > 0 Then
                        Dim dueItem As New Due
                        dueItem.Id = Me.trlsDues.Nodes(index).GetValue(Me.TrlscolDueID)
                        dueItem.A_DuesType = Me.trlsDues.Nodes(index).GetValue(trlscolDueType)
                        dueItem.PaidAmount = Me.trlsDues.Nodes(index).GetValue(trlscolPayValue)
                        duesToPay.Add(dueItem)
                        noDues = False
                    End If
                Next

                ' Account and cheque fields are set only when an account is chosen or the pay kind
                ' is 2; all other values are copied from the form unconditionally.
                Dim rm As New Payments

                If Not IsNothing(cmbAccounts.EditValue) Then
                    rm.AccountID = Me.cmbAccounts.EditValue
                End If
                rm.Amount = Me.CalcEditMoney.EditValue
                Dim ChequeCondition As Boolean = (rdrgrpPayKind.SelectedIndex = 2)
                If ChequeCondition Then
                    rm.ChequeAccountName = txtAccountOwner.Text
                    rm.ChequeBankBranch = txtBranchName.Text
                    rm.ChequeBankName = Me.cmbBankName.EditValue
                    rm.ChequeDate = Me.PersianDatePickerChequeDate.PersianText.Text
                    rm.ChequeNumber = txtChequeNo.Text
                End If
                rm.Comments = Me.MemoExEditComment.Text
                rm.Date = PersianDatePickerRecDate.PersianText.Text
                rm.payMethod = rdrgrpPayKind.EditValue
                rm.PersonID = PersonSelector1.EditValue
                ' Paying as the configured unknown-payer person flags the payment as unknown.
                If rm.PersonID = CDbl(ReadSetting(A.i.hh(4543), "")) Then
                    rm.UnknownPayer = True
                End If
                rm.RefNumber = txtRefNo.Text
                rm.AllDues = duesToPay
                ' A nonzero id here makes Pay work on that existing unknown payment, and further
                ' down it makes the form close instead of producing a receipt.
                rm.UnknownPaymentId = unknownrecmoneyidtochange

                ' The payment is stored here, before the receipt and the expense. Cancelling the
                ' later expense question leaves it saved without an expense.
                Dim recMoneyId As Integer = rm.Pay(CurrentUserID, DefaultDbOption.ConnectionString)

                ' The list holds just the new payment id; it serves both as rmIdList(0) for the
                ' remaining-dues update and as the id filter for the receipt query.
                Dim rmIdList As New ArrayList

                Dim rmidleindex As Integer = rmIdList.Add(recMoneyId)

                ' Group names are added to each unit line of the dues text only when more than one
                ' group exists.
                Dim groupCount As Integer = Groups.GetGroups(DefaultDbOption.ConnectionString, 0).Count
                Dim unitId As Integer = 0
                If Not IsNothing(SearchLookUpEditUnits.EditValue) Then
                    unitId = Me.SearchLookUpEditUnits.EditValue
                End If
                ' The payer's dues are read after Pay has run. Each remaining amount is summed
                ' into floatPenalties and described in penaltiesMessage, which is passed to the
                ' printed receipt.
                Dim personDues As List(Of Due) = Dues.GetPersonDues(PersonSelector1.EditValue, DefaultDbOption.ConnectionString, unitId, tsShowOwnerDuesForTenant.IsOn, tsShowTenantDuesForOwner.IsOn, False, False, True)
                Dim penaltiesMessage As String = ""

                Dim floatPenalties As Double = 0

                For indexLoopDues As Integer = 0 To personDues.Count - 1

                    ' The separator goes before every entry except the first.
                    If penaltiesMessage.Length > 0 Then
                        penaltiesMessage = penaltiesMessage & A.i.hh(1964)
                    End If

                    floatPenalties = floatPenalties + personDues(indexLoopDues).A_RemainingAmount

                    ' The owner label takes precedence when a due is marked for both owner and
                    ' tenant; a due marked for neither gets the generic label.
                    If personDues(indexLoopDues).A_ForOwner = True Then
                        penaltiesMessage = penaltiesMessage & personDues(indexLoopDues).A_DueTitle & _
                            A.i.hh(207439) & personDues(indexLoopDues).DuesDate & _
                            A.i.hh(38113) & personDues(indexLoopDues).A_RemainingAmount.ToString(A.i.hh(34689))
                    ElseIf personDues(indexLoopDues).A_ForTenant = True Then
                        penaltiesMessage = penaltiesMessage & personDues(indexLoopDues).A_DueTitle & _
                            A.i.hh(207466) & personDues(indexLoopDues).DuesDate & _
                            A.i.hh(38113) & personDues(indexLoopDues).A_RemainingAmount.ToString(A.i.hh(34689))
                    Else
                        penaltiesMessage = penaltiesMessage & personDues(indexLoopDues).A_DueTitle & _
                            A.i.hh(28374) & personDues(indexLoopDues).DuesDate & _
                            A.i.hh(38113) & personDues(indexLoopDues).A_RemainingAmount.ToString(A.i.hh(34689))
                    End If

                    ' Unit text is appended only when UnitIDNew is set and positive.
                    If Not IsNothing(personDues(indexLoopDues).UnitIDNew) Then
                        If personDues(indexLoopDues).UnitIDNew > 0 Then
                            penaltiesMessage = penaltiesMessage & A.i.hh(207497)
                            If groupCount > 1 Then
                                penaltiesMessage = penaltiesMessage & Groups.GetGroupName(personDues(indexLoopDues).GroupId, DefaultDbOption.ConnectionString) & A.i.hh(48236)
                            End If
                            penaltiesMessage = penaltiesMessage & personDues(indexLoopDues).A_UnitName & A.i.hh(707)
                        End If
                    End If

                Next


                ' Stores the total remaining dues against this payment; for example, two dues with
                ' 300 and 200 remaining store 500.
                rm.SetRemainingDuesAmountOfPayment(rmIdList(0), floatPenalties, CurrentUserID, DefaultDbOption.ConnectionString)

                If unknownrecmoneyidtochange = 0 Then
                    ' Reads the saved payment back by id so that the receipt or the flyout message
                    ' shows what was stored.
                    Dim dtmoney As DataTable = Payments.ListPayments(A.i.hh(30026), A.i.hh(74769), A.i.hh(24693), A.i.hh(4797), A.i.hh(99465), A.i.hh(4846), A.i.hh(47522), False, "", "", ChequeStatus.availableInBank, False, "", rmIdList, A.i.hh(99465), A.i.hh(99521), A.i.hh(3919), DefaultDbOption.ConnectionString, 0, 0, True, False, "", "", "", "", "", False, True, "", True, lciDuesOf.Visible, PayMethods.Nothing, tsPrintPenaltiesAsOneRecord.IsOn, False)
                    Me.chkSendSMSForThis.Checked = tsSendSMS.IsOn
                    ' Printing is a one-shot choice: after a payment is only announced in the
                    ' flyout, the checkbox is reset to the tsPrintResid default. The flyout
                    ' message uses a column of the first returned row.
                    If (chkPrintResidForThis.Checked = True) Then
                        PrintReports.ResidDaryaftVajh(dtmoney, A.k.ProgramFolder + A.i.hh(47181), DefaultDbOption.ConnectionString, penaltiesMessage)
                    Else
                        lblMessage.Text = A.i.hh(207512) & dtmoney.Rows(0).Item(A.i.hh(100563)) & A.i.hh(207563)
                        Me.FlyoutPanel1.OwnerControl = btnPay
                        Me.FlyoutPanel1.ShowBeakForm()

                        Me.chkPrintResidForThis.Checked = tsPrintResid.IsOn


                    End If

                    ' Same completeness test as the cost-value check above, so the expense is
                    ' created only when all three cost fields are set and the cost value covers
                    ' the amount.
                    If lcgCost.Visible = True And _
                        CostKindSelector1.EditValue > 0 And _
                        Not IsNothing(CalcEditCostValue.EditValue) And _
                        GroupSelector1.EditValue > 0 Then
                        Dim ex As New CostsAndPayments
                        If GroupSelector1.EditValue > 0 Then
                            ex.GroupID = Me.GroupSelector1.EditValue
                        End If
                        ex.AccountID = Me.cmbAccounts.EditValue
                        ex.CommentForExpense = Me.MemoExEditExpenseComment.Text
                        ex.CommentForPayment = Me.MemoExEditComment.Text
                        ex.CostKindId = CostKindSelector1.EditValue
                        ex.Amount = Me.CalcEditCostValue.EditValue
                        ex.FinishDate = PersianDatePickerCostEndPeriod.PersianText.Text
                        ex.GroupUsage = Me.txtGroupUsage.Text
                        ex.PaidAmount = Me.CalcEditMoney.EditValue
                        Select Case rdrgrpPayKind.SelectedIndex
                            Case 0
                                ex.PayKind = PayMethods.Cache
                            Case 1
                                ex.PayKind = PayMethods.TransferToAccount
                            Case 2
                                ex.PayKind = PayMethods.ChequeOrOrder
                            Case 3
                                ex.PayKind = PayMethods.PayPOS
                        End Select
                        ex.ReferenceID = Me.txtRefNo.Text
                        ex.StartDate = PersianDatePickerCostStartPeriod.PersianText.Text
                        ex.CostDate = PersianDatePickerCostDate.PersianText.Text
                        ex.PaidDate = PersianDatePickerRecDate.PersianText.Text
                        ex.Contractor = ContractorSelector1.EditValue
                        ex.Project = Me.SearchLookUpEditProject.EditValue
                        ' Links the expense to the payment just saved.
                        ex.RecMoneyId = recMoneyId
                        Dim addExpense As Boolean = True
                        ' When a matching cost already exists, any answer other than Yes skips
                        ' only the expense; the payment has already been saved.
                        If ex.IsExistCost(DefaultDbOption.ConnectionString) Then
                            Dim dialoresult As DialogResult = XtraMessageBox.Show(A.i.hh(144845), A.i.hh(32396), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button3)
                            If dialoresult <> Windows.Forms.DialogResult.Yes Then
                                addExpense = False
                            End If
                        End If
                        If addExpense Then
                            Dim expenseId As Integer = ex.AddExpensePayment(CurrentUserID, DefaultDbOption.ConnectionString)

                            XtraMessageBox.Show(A.i.hh(207584) & expenseId & A.i.hh(207615), A.i.hh(51755), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        End If

                    End If

                    ' Clears the entry fields for the next receipt. With tsReselectPayer on, the
                    ' change handler runs again for the same payer; otherwise the payer is
                    ' cleared.
                    Me.CalcEditMoney.Text = A.i.hh(7209)
                    Me.txtRefNo.Text = ""
                    Me.txtChequeNo.Text = ""
                    Me.cmbBankName.SelectedIndex = -1
                    Me.txtBranchName.Text = ""
                    Me.txtAccountOwner.Text = ""
                    Me.MemoExEditComment.Text = ""
                    If tsReselectPayer.IsOn Then
                        PersonSelector1_EditValueChanged()
                    Else
                        PersonSelector1.EditValue = 0
                    End If
                Else

                    Me.Close()

                End If
            End If
        Catch ex As Exception
            ' One specific exception message gets its own dedicated text; every other message is
            ' shown inside the general error format.
            If ex.Message = A.i.hh(101868) Then
                XtraMessageBox.Show(A.i.hh(101923), A.i.hh(14553), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try
    End Sub

    'Sets Credit Textbox Value
    Private Sub UpdateAccountRuleAndDues()
        ' The required-account rule is added only once, only when the amount is positive and the
        ' setting is on; once added it stays even if the amount later drops to zero. With a single
        ' account available, that account is preselected.
        If Me.CalcEditMoney.Value > 0 Then
            If IsNothing(Me.DxValidationProvider1.GetValidationRule(Me.cmbAccounts)) Then
                If ReadSetting(A.i.hh(93055), A.i.hh(14568)) = A.i.hh(14471) Then
                    Dim CR As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
                    CR.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
                    CR.ErrorText = A.i.hh(6615)
                    Me.DxValidationProvider1.SetValidationRule(cmbAccounts, CR)
                    If Me.cmbAccounts.Properties.Items.Count = 1 Then
                        Me.cmbAccounts.SelectedIndex = 0
                    End If
                End If
            End If
        End If
        ' The dues are redistributed whether or not the rule was added, including when the amount
        ' is zero.
        SetAllDuesToEntireValue()
    End Sub

    ''' <summary>
    ''' Spreads old credit plus the amount over the dues rows in tree order. With tsAutoCalc on,
    ''' each eligible row is paid the smaller of its due value and the credit left. A row is
    ''' eligible when its type matches curDuesType (or curDuesType is Nothing) and the preselected
    ''' list is empty or holds its id. Rows of another type are set to zero, and rows of the right
    ''' type missing from a non-empty preselected list keep their pay value. With tsAutoCalc off no
    ''' pay values change.
    ''' </summary>
    Private Sub SetAllDuesToEntireValue()
        'Sets Credit Textbox Value
        If txtOldCredit.Text <> "" Then
            ' For example, old credit 100 plus amount 400 gives 500. Dues of 300 and 350 are then
            ' paid 300 and 200, leaving a new credit of 0.
            Dim newcreditvalue As Long = txtOldCredit.EditValue + CalcEditMoney.Value
            For index As Integer = 0 To Me.trlsDues.Nodes.Count - 1
                If tsAutoCalc.IsOn Then
                    If Me.trlsDues.Nodes(index).GetValue(trlscolDueType) = curDuesType Or curDuesType = BaseDuesType.Nothing Then
                        If (preSelectedDuesIDs.Count = 0) Or (preSelectedDuesIDs.Contains(Me.trlsDues.Nodes(index).GetValue(TrlscolDueID))) Then
                            If Me.trlsDues.Nodes(index).GetValue(Me.trlscolDueValue) <= newcreditvalue Then
                                ListSync(Me.trlsDues, Sub() Me.trlsDues.Nodes(index).SetValue(trlscolPayValue, Me.trlsDues.Nodes(index).GetValue(trlscolDueValue)))
                            Else
                                ListSync(Me.trlsDues, Sub() Me.trlsDues.Nodes(index).SetValue(trlscolPayValue, newcreditvalue))
                            End If
                        End If
                    Else
                        ListSync(Me.trlsDues, Sub() Me.trlsDues.Nodes(index).SetValue(trlscolPayValue, 0))
                    End If

                End If
                ' Every row's pay value is subtracted, including values the loop did not set. Pay
                ' values entered by hand therefore also consume credit, and the result goes below
                ' zero when they exceed it.
                newcreditvalue = newcreditvalue - Me.trlsDues.Nodes(index).GetValue(trlscolPayValue)
            Next
            Me.txtNewCredit.EditValue = newcreditvalue
        End If
    End Sub

    ''' <summary>
    ''' The cost value copies the amount after the dues are redistributed, so by default the expense
    ''' covers the received amount and passes the check in btnPay_Click.
    ''' </summary>
    Private Sub CalcEditMoney_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEditMoney.EditValueChanged
        UpdateAccountRuleAndDues()
        CalcEditCostValue.EditValue = CalcEditMoney.EditValue
    End Sub

End Class
