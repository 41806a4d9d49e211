' Records a payment against one existing cost record, identified by expid, and saves it through
' CostsAndPayments.AddPayment. On load the form fills the account, group, contractor and cost-kind
' selectors and copies the cost's fields into display controls. The remaining amount (Amount minus
' MoneyT) caps what the paid-amount editor will accept. Choosing an account reloads the cheque and
' account-transfer lookups and previews the LoadMojodi value minus the typed amount. The insert
' button runs a chain of checks, builds the payment and sets flgSubmit, which FormClosing turns
' into DialogResult.Yes for the caller.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.Utils
Imports Zenrerix.Core.Access
Imports Zenrerix.Core
Imports Zenrerix.DALAccess
Imports Persia

Partial Public Class optHazinehAddPayment
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Refills the cheque lookup from IssuedCheques.LoadIssuedCheques for the currently selected
    ''' account. It is called when the account changes, and again after a new cheque is added, so
    ''' that the new cheque's ID exists in the data source before it is selected.
    ''' </summary>
    Sub LoadCheques()
        Dim dt As DataTable = IssuedCheques.LoadIssuedCheques(acfg1.ConnectionString, Me.cmbAccounts.EditValue, 0,
                                                        True, "", "", "", "", "", "", True, False)
        SearchLookUpEditCheques.Properties.DataSource = dt
    End Sub

    ''' <summary>
    ''' Closes without setting flgSubmit, so FormClosing leaves DialogResult unchanged and the
    ''' caller does not see Yes.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The radio indexes follow the same order as the PayKind mapping in optInsert_Click: 0 Nagd, 1
    ''' Kart2Kart, 2 Cheque, 3 VirementBank. The reference number is enabled for 1 and 3, and the
    ''' cheque picker only for 2.
    ''' </summary>
    Private Sub rdrgrpPayKind_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rdrgrpPayKind.SelectedIndexChanged
        Select Case rdrgrpPayKind.SelectedIndex
            Case 0
                lciCheques.Enabled = False
                lciRefNo.Enabled = False
            Case 1
                lciCheques.Enabled = False
                lciRefNo.Enabled = True
            Case 2
                ' The cheque picker is enabled only once an account is chosen, because its list is
                ' filtered by account. cmbAccounts_SelectedIndexChanged enables it later if the
                ' account is picked after the pay kind.
                If Me.cmbAccounts.SelectedIndex > -1 Then
                    lciCheques.Enabled = True
                End If

                lciRefNo.Enabled = False
            Case 3
                lciCheques.Enabled = False
                lciRefNo.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Only the Search button opens the cheque-entry dialog; other buttons on the lookup keep their
    ''' default behaviour.
    ''' </summary>
    Private Sub SearchLookUpEditCheques_ButtonClick(ByVal sender As Object,
                                                    ByVal e As ButtonPressedEventArgs) _
        Handles SearchLookUpEditCheques.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Search Then
            Using optIssuedChequesAddInstance As optIssuedChequesAdd = New optIssuedChequesAdd
                ' Passes the selected account to the dialog only when one is chosen; otherwise the
                ' dialog's AccountID keeps its own initial value.
                If Me.cmbAccounts.SelectedIndex > -1 Then
                    optIssuedChequesAddInstance.AccountID = Me.cmbAccounts.EditValue
                End If

                If optIssuedChequesAddInstance.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    ' The list is reloaded before EditValue is assigned, because a cheque ID that
                    ' is missing from the data source would not match any row.
                    LoadCheques()
                    SearchLookUpEditCheques.EditValue = optIssuedChequesAddInstance.ChqueID
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Validates in a fixed order and stops with a message at the first failure. Only after every
    ''' check passes does it build the payment, save it, set flgSubmit and close the form.
    ''' </summary>
    Private Sub optInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        If DxValidationProvider1.Validate Then

            ' Or (not OrElse) evaluates all three operands. Any one of an empty date, empty amount
            ' text or zero amount rejects the entry.
            If Me.PersianDatePickerPayDate.PersianText.Text = "" Or CalcEditPaidAmount.Text = "" Or
               CalcEditPaidAmount.Value = 0 Then
                DevExpress.XtraEditors.XtraMessageBox.Show(acfg1.hh(114355),
                                                           acfg1.hh(32396),
                                                           MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            ' This is a string comparison, so it orders dates correctly only when both texts share
            ' the same fixed-width year/month/day layout. For a future date, any answer other than
            ' Yes aborts, and the default button is Cancel.
            If Me.PersianDatePickerPayDate.PersianText.Text > PersianTools.GetPersianDate(Now()) Then
                If DevExpress.XtraEditors.XtraMessageBox.Show(acfg1.hh(106835),
                                                              acfg1.hh(32396),
                                                              MessageBoxButtons.YesNoCancel,
                                                              MessageBoxIcon.Warning, MessageBoxDefaultButton.Button3) <> System.Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
            End If

            ' When this setting matches the key hh(14471), a reference number becomes mandatory
            ' for pay kinds 1 and 3.
            If getCorrectSetting(acfg1.hh(55841), "") = acfg1.hh(14471) Then
                If Me.rdrgrpPayKind.SelectedIndex = 1 Or Me.rdrgrpPayKind.SelectedIndex = 3 Then
                    If Me.txtRefNo.Text = "" Then
                        DevExpress.XtraEditors.XtraMessageBox.Show(acfg1.hh(55870),
                                                                   acfg1.hh(32396),
                                                                   MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If
                End If
            End If

            ' Two cheque limits apply. For example, with a cheque of 1000, a payment of 1200 fails
            ' the first check. With 300 already tied to the cheque by related costs, a payment of
            ' 800 fails the second check (1000 − 300 = 700 < 800), while 700 passes.
            If Me.rdrgrpPayKind.SelectedIndex = 2 AndAlso Not IsNothing(Me.SearchLookUpEditCheques.EditValue) Then
                Dim mblgh As Double = Access.IssuedCheques.GetIssuedCheque(Me.SearchLookUpEditCheques.EditValue, acfg1.ConnectionString).Amount.Value

                If mblgh < Me.CalcEditPaidAmount.EditValue Then
                    DevExpress.XtraEditors.XtraMessageBox.Show(acfg1.hh(55933),
                                                               acfg1.hh(32396),
                                                               MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                Dim relatedCostsAmount As Double = Access.IssuedCheques.GetAmountOfRelatedCosts(Me.SearchLookUpEditCheques.EditValue, acfg1.ConnectionString)

                If (mblgh - relatedCostsAmount) < Me.CalcEditPaidAmount.EditValue Then
                    Dim resChq As System.Windows.Forms.DialogResult =
                            DevExpress.XtraEditors.XtraMessageBox.Show(acfg1.hh(56004),
                                                                       acfg1.hh(32396),
                                                                       MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
            End If

            ' Errors raised while building or saving the payment are caught below and matched by
            ' their message text.
            Try
                Dim op As Access.CostsAndPayments = New Access.CostsAndPayments
                ' expid ties the payment to the cost record loaded in optAddExpense_Load.
                op.ID = expid

                If Me.cmbAccounts.SelectedIndex > -1 Then
                    ' The LoadMojodi check runs only when the tsCheckMojodi switch is on. For
                    ' example, if LoadMojodi returns 500, a payment of 600 is blocked, while 500
                    ' is allowed.
                    If tsCheckMojodi.IsOn Then
                        Dim mojudi As Double = Access.Statistics.LoadMojodi(Me.cmbAccounts.EditValue, acfg1.ConnectionString, ChequeStatus.Passed, "")
                        If Me.CalcEditPaidAmount.EditValue > mojudi Then
                            Dim resMojodi As System.Windows.Forms.DialogResult =
                                    DevExpress.XtraEditors.XtraMessageBox.Show(acfg1.hh(120808),
                                                                               acfg1.hh(32396),
                                                                               MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If
                    End If
                    ' AccountID is set only when an account is selected; otherwise it is left at
                    ' the object's initial value.
                    op.AccountID = Me.cmbAccounts.EditValue
                End If

                ' The cheque is attached only in cheque mode, matching the checks above, so a
                ' cheque still selected after switching pay kind is ignored.
                If Me.rdrgrpPayKind.SelectedIndex = 2 AndAlso Not IsNothing(Me.SearchLookUpEditCheques.EditValue) Then
                    op.ChequeID = Me.SearchLookUpEditCheques.EditValue
                End If

                op.CommentForPayment = Me.MemoExEditPaymentComment.Text
                op.PaidAmount = Me.CalcEditPaidAmount.EditValue
                op.PaidDate = Me.PersianDatePickerPayDate.PersianText.Text

                Select Case Me.rdrgrpPayKind.SelectedIndex
                    Case 0
                        op.PayKind = PayMethods.Nagd
                    Case 1
                        op.PayKind = PayMethods.Kart2Kart
                    Case 2
                        op.PayKind = PayMethods.Cheque
                    Case 3
                        op.PayKind = PayMethods.VirementBank
                End Select

                ' ReferenceID is copied for every pay kind, even when its field is disabled.
                op.ReferenceID = Me.txtRefNo.Text

                ' Only the lookup that matches the chosen money source is used: RecMoneyId for
                ' index 1 and AccountTransferId for index 2. A selection left in the other lookup
                ' is ignored.
                If Not IsNothing(Me.slueRecMoneys.EditValue) Then
                    If rdrgrpMoneySource.SelectedIndex = 1 Then
                        op.RecMoneyId = Me.slueRecMoneys.EditValue
                    End If
                End If

                If Not IsNothing(Me.slueAccTransfers.EditValue) Then
                    If rdrgrpMoneySource.SelectedIndex = 2 Then
                        op.AccountTransferId = Me.slueAccTransfers.EditValue
                    End If
                End If

                ' The group and WageAmount are sent only for a positive CalcEditKarmozd value. The
                ' group comes from GroupSelector1, which Load set from the cost's GroupId.
                If Me.CalcEditKarmozd.Value > 0 Then
                    op.GroupID = GroupSelector1.EditValue
                    op.WageAmount = Me.CalcEditKarmozd.Value
                End If

                op.AddPayment(A.k.UserId, acfg1.ConnectionString)

                ' Setting flgSubmit before Close lets FormClosing report DialogResult.Yes to the
                ' caller.
                flgSubmit = True

                Me.Close()
            Catch ex As Exception
                ' Known errors are recognised by exact message equality, so a message whose
                ' wording differs falls through to the generic branch.
                If ex.Message = acfg1.hh(107090) Then 'پرداخت امرسیع به یک ضمنانت مجاز است
                    DevExpress.XtraEditors.XtraMessageBox.Show(acfg1.hh(107113),
                                                               acfg1.hh(14553),
                                                               MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ElseIf ex.Message = acfg1.hh(102008) Then 'تسویه کمتر از ضمانت امکانپذیر نیست
                    DevExpress.XtraEditors.XtraMessageBox.Show(acfg1.hh(102039),
                                                               acfg1.hh(14553),
                                                               MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ElseIf ex.Message = acfg1.hh(102154) Then 'چون تاریخ آخرین پرداختی واریزی به ضمانت با تاریخ هزینه سازگار نمیباشد لطفاًعملیات را مجددا انجام دهید
                    DevExpress.XtraEditors.XtraMessageBox.Show(acfg1.hh(102189),
                                                               acfg1.hh(14553),
                                                               MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Else
                    ' The generic branch embeds ex.Message into a formatted text, so unexpected
                    ' errors still show their detail.
                    DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(acfg1.hh(1811), acfg1.hh(1922), ex.Message),
                                                               acfg1.hh(1927),
                                                               MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End If
            End Try
        End If
    End Sub

    Private Sub cmbAccounts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cmbAccounts.SelectedIndexChanged
        ' Re-enables the cheque picker if cheque mode is already chosen, then reloads the cheques
        ' for the new account.
        If Me.cmbAccounts.EditValue IsNot Nothing Then
            If rdrgrpPayKind.SelectedIndex = 2 Then
                lciCheques.Enabled = True
            End If

            LoadCheques()

            ' Previews the LoadMojodi value minus the typed amount. For example, with LoadMojodi
            ' returning 2000 and an amount of 750, the label shows 1250 in the hh(34689) format.
            If Me.CalcEditPaidAmount.EditValue > 0 Then
                Dim mojodi As Double = Zenrerix.Core.Access.Statistics.LoadMojodi(Me.cmbAccounts.EditValue,
                                                                        acfg1.ConnectionString, ChequeStatus.Passed, "")
                lblMojodiAfter.Text = acfg1.hh(120861) & Convert.ToDouble(mojodi - Me.CalcEditPaidAmount.EditValue).ToString(acfg1.hh(34689)) &
                                      acfg1.hh(38132)
                Me.FlyoutPanel2.ShowBeakForm()
            End If

            ' The transfer list depends on the account, so it is reloaded here. The wait dialog is
            ' closed in Finally even if loading throws.
            Dim wt As DevExpress.Utils.WaitDialogForm = New WaitDialogForm(acfg1.hh(101466), acfg1.hh(46922))
            Try
                Me.slueAccTransfers.Properties.DataSource =
                    Zenrerix.Core.Access.AccountTransfer.List(acfg1.ConnectionString, 0, Me.cmbAccounts.EditValue)
            Finally
                wt.Close()
            End Try
        End If
    End Sub

    Private Sub optAddExpense_FormClosing(ByVal sender As System.Object,
                                          ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This turns a successful save into DialogResult.Yes; closing by any other path keeps the
        ' existing result.
        If flgSubmit = True Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Yes
        End If
    End Sub

    ''' <summary>
    ''' Toggled writes the switch state to settings only while this is False, and Load leaves it
    ''' False when it finishes.
    ''' </summary>
    Private flgInit As Boolean
    ''' <summary>
    ''' Fills the selectors, applies settings-driven rules, then loads the cost record for expid
    ''' into the read-only fields and the remaining-amount limit.
    ''' </summary>
    Private Sub optAddExpense_Load(ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
        Handles MyBase.Load
        CostKindSelector1.LoadData(ExpenseType.AllCheques)
        GroupSelector1.LoadData(False, False, 0, False)
        cmbAccounts.Properties.Items.Clear()
        Dim accs As List(Of Account) = Accounts.GetAccounts(acfg1.ConnectionString, True)

        For index As Integer = 0 To accs.Count - 1
            Dim imcboItem As New ImageComboBoxItem
            imcboItem.Description = accs(index).Name
            imcboItem.Value = accs(index).Id
            ' The same ImageComboBoxItem instance is added to both cmbAccounts and the
            ' source-account repository combo, so they share one item list.
            Dim objindex As Integer = cmbAccounts.Properties.Items.Add(imcboItem)
            Dim objindex2 As Integer = Me.RepositoryItemImageComboBoxSrcAccount.Items.Add(imcboItem)
        Next

        ' Only under this setting does choosing an account become required through the validation
        ' provider. In the same case, when exactly one account exists, it is preselected, which
        ' runs cmbAccounts_SelectedIndexChanged.
        If getCorrectSetting(acfg1.hh(93055), "") = acfg1.hh(14471) Then 'برداشت از حساب
            Dim ValidationRule As ConditionValidationRule = New ConditionValidationRule
            ValidationRule.ConditionOperator = ConditionOperator.IsNotBlank
            ValidationRule.ErrorText = acfg1.hh(6615) 'لطفاٌ یک حساب بانکی را انتخاب نمائید
            Me.DxValidationProvider1.SetValidationRule(cmbAccounts, ValidationRule)

            If accs.Count = 1 Then
                cmbAccounts.SelectedIndex = 0
            End If
        End If

        ContractorSelector1.LoadData()

        Dim c As Zenrerix.DALAccess.EntityClasses.CostEntity = CostsAndPayments.GetCostEntity(expid, acfg1.ConnectionString)
        CostKindSelector1.EditValue = c.CostKindId.Value
        Me.PersianDatePickerCostDate.PersianText.Text = c.CostDate
        Me.PersianDatePickerCostStartPeriod.PersianText.Text = c.StartDate
        Me.PersianDatePickerCostEndPeriod.PersianText.Text = c.FinishDate
        GroupSelector1.EditValue = c.GroupId
        txtGroupUsage.Text = c.GroupUsage
        Me.MemoExEditExpenseComment.Text = c.Comment
        Me.CalcEditCostValue.EditValue = c.Amount
        ' CalcEditRemain is the ceiling enforced by CalcEditPaidAmount_EditValueChanging. For
        ' example, Amount 10000 and MoneyT 4000 give 6000, so typing 6500 is refused.
        Me.CalcEditRemain.EditValue = c.Amount - c.MoneyT

        If Not IsNothing(c.Contractor) Then
            ContractorSelector1.EditValue = c.Contractor.Value
        End If

        Me.CalcEditPaidAmount.Select()

        ' Restores the tsCheckMojodi switch from settings, with hh(14568) as the default when no
        ' value is stored.
        Dim s As String = getCorrectSetting(acfg1.hh(120910), acfg1.hh(14568))
        If s = acfg1.hh(14471) Then 'true
            tsCheckMojodi.IsOn = True
        Else
            tsCheckMojodi.IsOn = False
        End If

        ' The CalcEditKarmozd field is disabled when this setting equals its default value,
        ' hh(7209).
        Dim hazCom As String = getCorrectSetting(acfg1.hh(32411), acfg1.hh(7209))
        If hazCom = acfg1.hh(7209) Then
            lciKarmozd.Enabled = False
        End If

        flgInit = False
    End Sub

    ''' <summary>
    ''' Saves the switch state under the same key that Load reads, using A.k.UserId, and then
    ''' refreshes A.l.LastReadSettings with all setting values.
    ''' </summary>
    Private Sub tsCheckMojodi_Toggled(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles tsCheckMojodi.Toggled
        If flgInit = False Then
            If tsCheckMojodi.IsOn Then
                Access.Settings.SetSettingValue(acfg1.hh(120910), acfg1.hh(14471), A.k.UserId, acfg1.ConnectionString)
            Else
                Access.Settings.SetSettingValue(acfg1.hh(120910), acfg1.hh(14568), A.k.UserId, acfg1.ConnectionString)
            End If
            A.l.LastReadSettings = Access.Settings.GetAllSettingValues(acfg1.ConnectionString)
        End If
    End Sub

    ''' <summary>
    ''' Shows the same preview as the account-change handler, but only when an account is chosen and
    ''' the amount is positive.
    ''' </summary>
    Private Sub CalcEditPaidAmount_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CalcEditPaidAmount.EditValueChanged
        If Not IsNothing(Me.cmbAccounts.EditValue) Then
            If Me.CalcEditPaidAmount.EditValue > 0 Then
                Dim mojodi As Double = Zenrerix.Core.Access.Statistics.LoadMojodi(Me.cmbAccounts.EditValue,
                                                                        acfg1.ConnectionString, ChequeStatus.Passed, "")
                lblMojodiAfter.Text = acfg1.hh(120861) & Convert.ToDouble(mojodi - Me.CalcEditPaidAmount.EditValue).ToString(acfg1.hh(34689)) &
                                      acfg1.hh(38132)
                Me.FlyoutPanel2.ShowBeakForm()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancels any new value above CalcEditRemain, so the editor keeps its previous value rather
    ''' than accepting more than the remaining amount.
    ''' </summary>
    Private Sub CalcEditPaidAmount_EditValueChanging(ByVal sender As Object, ByVal e As ChangingEventArgs) Handles CalcEditPaidAmount.EditValueChanging
        If e.NewValue > CalcEditRemain.EditValue Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Index 0 hides both lookups, index 1 shows the received-money lookup and its tip, and index 2
    ''' shows the account-transfer lookup.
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
                ' The received-payment list does not depend on the account, so it is loaded only
                ' the first time index 1 is chosen, while its DataSource is still Nothing. Later
                ' switches reuse it.
                If IsNothing(Me.slueRecMoneys.Properties.DataSource) Then
                    Dim waitForm As WaitDialogForm = New WaitDialogForm(acfg1.hh(101466), acfg1.hh(46922))
                    Try
                        Me.slueRecMoneys.Properties.DataSource = Access.Payments.ListPayments(acfg1.hh(30026),
                                                                                         acfg1.hh(74769),
                                                                                         acfg1.hh(24693),
                                                                                         acfg1.hh(4797),
                                                                                         acfg1.hh(99465),
                                                                                         acfg1.hh(4846),
                                                                                         acfg1.hh(47522),
                                                                                         False,
                                                                                         "",
                                                                                         "",
                                                                                         ChequeStatus.Passed,
                                                                                         False,
                                                                                         acfg1.hh(99468),
                                                                                         New ArrayList,
                                                                                         acfg1.hh(99465),
                                                                                         acfg1.hh(99521),
                                                                                         acfg1.hh(3919),
                                                                                         acfg1.ConnectionString,
                                                                                         0,
                                                                                         0,
                                                                                         False,
                                                                                         True,
                                                                                         "",
                                                                                         "",
                                                                                         "",
                                                                                         "",
                                                                                         "",
                                                                                         True, False, "", True, True,
                                                                                         PayMethods.All, False, False)
                    Finally
                        waitForm.Close()
                    End Try
                End If
            Case 2
                lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Case Else
        End Select
    End Sub
End Class
