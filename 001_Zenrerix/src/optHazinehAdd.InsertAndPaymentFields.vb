' Records a new expense and its payment from this form's editors, then either closes the form or
' clears it for another entry. The insert handler runs a chain of guards (record count, required
' fields, pay date, reference number, account balance, cheque remainder, duplicate cost), and any
' failed guard stops with a message box before anything is written. It then fills one
' CostsAndPayments object and saves it with a single AddExpensePayment call. The other handlers
' keep the shared Mojodi balance, the lookup data sources and the user settings in step with what
' is chosen on the form.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

Partial Public Class optHazinehAdd
    Inherits XtraForm

    Private Sub btnInsert_Click(ByVal e As System.Object, ByVal o As System.EventArgs) Handles btnInsert.Click
        ' The handler stops here once the stored count reaches 30, so at 30 or more rows nothing
        ' further is checked or written.
        If Not CostsAndPayments.GetCount(_OptNama.ConnectionString) < 30 Then
            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(_msg.hh(144687), _msg.hh(63451), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' For pay status index 2 no account rule is added. For any other status, and only when
        ' this setting matches, the account combo gets a not-blank rule, which the Validate call
        ' below then enforces.
        If Me.rdgrpPayStatus.SelectedIndex <> 2 Then
            If GetSetting(_msg.hh(93055), _msg.hh(14568)) = _msg.hh(14471) Then
                Dim c As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
                c.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
                c.ErrorText = _msg.hh(6615)
                DxValidationProvider1.SetValidationRule(Me.cmbAccounts, c)
            End If
        End If
        ' A cost kind of 0 means none is selected. This check runs before validation, so it stops
        ' the insert even when every other field is valid.
        If Me.CostKindSelector1.EditValue = 0 Then
            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(_msg.hh(144790), _msg.hh(32396), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' An empty pay date takes the cost date. If the cost date is also empty, both stay empty
        ' and the check inside the Validate block stops the insert.
        If Me.PersianDatePickerPayDate.PersianText.Text = "" Then
            Me.PersianDatePickerPayDate.PersianText.Text = Me.PersianDatePickerCostDate.PersianText.Text
        End If
        If Me.DxValidationProvider1.Validate Then
            If Me.PersianDatePickerCostDate.PersianText.Text = "" Then
                Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(_msg.hh(114355), _msg.hh(32396), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' The dates are compared as text, so the ordering is only right while both strings
            ' share the same fixed-width layout. VB's And evaluates both sides. A future pay date
            ' only raises a warning, and only for statuses other than 2.
            If Me.PersianDatePickerPayDate.PersianText.Text > PersianTools.GetPersianDate(Now) And Me.rdgrpPayStatus.SelectedIndex <> 2 Then
                ' The default button is Cancel, so anything other than an explicit Yes, including
                ' closing the box, abandons the insert.
                If Not XtraMessageBox.Show(_msg.hh(106835), _msg.hh(32396), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
            End If
            If Me.rdgrpPayStatus.SelectedIndex <> 2 And GetSetting(_msg.hh(55841), _msg.hh(14568)) = _msg.hh(14471) Then
                ' Indices 1 and 3 map to Transfer and Pos in the Select Case below. Only these two
                ' kinds need a reference number, and only when the setting above is on and the
                ' status is not 2.
                If Me.rdrgrpPayKind.SelectedIndex = 1 Or Me.rdrgrpPayKind.SelectedIndex = 3 Then
                    If Me.txtRefNo.Text = "" Then
                        DevExpress.XtraEditors.XtraMessageBox.Show(_msg.hh(55870), _msg.hh(32396), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If
                End If
            End If
            Try
                ' Status 0 treats the cost as fully paid, so the paid amount is overwritten with
                ' the cost value before it is used in the balance and cheque checks.
                If Me.rdgrpPayStatus.SelectedIndex = 0 Then
                    Me.CalcEditPaidAmount.EditValue = Me.CalcEditCostValue.EditValue
                End If
                Dim c As New Zenrerix.Core.Access.CostsAndPayments
                ' The group is assigned only for positive values, so a selector at 0 leaves
                ' GroupID at the object's default.
                If Me.GroupSelector1.EditValue > 0 Then c.GroupID = Me.GroupSelector1.EditValue
                If Me.cmbAccounts.SelectedIndex > -1 Then
                    ' The balance is reloaded here, not taken from the cached value, so the check
                    ' sees the current figure. Example: a balance of 1,000 with 1,200 paid stops
                    ' the insert.
                    If Me.tsCheckMojodi.IsOn And Me.rdgrpPayStatus.SelectedIndex < 2 Then
                        'forced to check only mojodi (not with IssuedAndAssigned opt)
                        Me.Mojodi = Zenrerix.Core.Access.Statistics.LoadMojodi(Me.cmbAccounts.EditValue, _OptNama.ConnectionString, ChequeStatus.IsCurrentAccountCheq, "")
                        If Me.CalcEditPaidAmount.EditValue > Me.Mojodi Then
                            DevExpress.XtraEditors.XtraMessageBox.Show(_msg.hh(120808), _msg.hh(32396), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If
                    End If
                    ' AccountID is set only when an account row is selected. Otherwise the cost is
                    ' stored without an account.
                    c.AccountID = Me.cmbAccounts.EditValue
                End If
                ' Cheque data is used only for pay kind 2 with a cheque picked. There are two
                ' tests: the paid amount must not exceed the cheque's face amount, and must not
                ' exceed what remains after the costs already linked to it.
                If Me.rdrgrpPayKind.SelectedIndex = 2 AndAlso Not IsNothing(Me.SearchLookUpEditCheques.EditValue) Then
                    c.ChequeID = Me.SearchLookUpEditCheques.EditValue
                    Dim chequeAmount As Double = IssuedCheques.GetIssuedCheque(Me.SearchLookUpEditCheques.EditValue, _OptNama.ConnectionString).Amount.Value
                    If chequeAmount < Me.CalcEditPaidAmount.EditValue Then
                        Dim result2 As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(_msg.hh(55933), _msg.hh(32396), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    Else
                        ' Example: a cheque of 5,000 with 3,500 already linked leaves 1,500, so a
                        ' payment of 2,000 is refused here even though it passed the face-amount
                        ' test.
                        If chequeAmount - IssuedCheques.GetAmountOfRelatedCosts(c.ChequeID, _OptNama.ConnectionString) < Me.CalcEditPaidAmount.EditValue Then
                            DevExpress.XtraEditors.XtraMessageBox.Show(_msg.hh(56004), _msg.hh(32396), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            Exit Sub
                        End If
                    End If
                End If
                c.CommentForExpense = Me.MemoExEditExpenseComment.Text
                c.CommentForPayment = Me.MemoExEditPaymentComment.Text
                c.CostKindId = Me.CostKindSelector1.EditValue
                c.Amount = Me.CalcEditCostValue.EditValue
                c.FinishDate = Me.PersianDatePickerCostEndPeriod.PersianText.Text
                c.GroupUsage = Me.txtGroupUsage.Text
                c.SubscriptionAmount = Me.CalcEditSubscription.EditValue
                c.PaidAmount = Me.CalcEditPaidAmount.EditValue
                ' A wage is stored only for statuses 0 and 1 and only when positive. Otherwise
                ' WageAmount keeps the object's default.
                If Me.rdgrpPayStatus.SelectedIndex < 2 Then
                    If Me.CalcEditKarmozd.Value > 0 Then
                        c.WageAmount = Me.CalcEditKarmozd.Value
                    End If
                End If
                ' Radio index to pay method: 0 Cash, 1 Transfer, 2 Cheque, 3 Pos. Any other index
                ' leaves PayKind unset.
                Select Case Me.rdrgrpPayKind.SelectedIndex
                    Case 0
                        c.PayKind = PayMethods.Cash
                    Case 1
                        c.PayKind = PayMethods.Transfer
                    Case 2
                        c.PayKind = PayMethods.Cheque
                    Case 3
                        c.PayKind = PayMethods.Pos
                End Select

                c.ReferenceID = Me.txtRefNo.Text
                c.StartDate = Me.PersianDatePickerCostStartPeriod.PersianText.Text
                c.CostDate = Me.PersianDatePickerCostDate.PersianText.Text
                c.PaidDate = Me.PersianDatePickerPayDate.PersianText.Text
                c.Branch = Me.txtBranch.Text
                c.Contractor = Me.ContractorSelector1.EditValue
                c.Project = Me.SearchLookUpEditProject.EditValue
                ' Each lookup can still hold a value after the source radio is switched, so the
                ' value is copied only when the matching source is selected: 1 for received money,
                ' 2 for an account transfer.
                If Not IsNothing(slueRecMoneys.EditValue) Then
                    If rdrgrpMoneySource.SelectedIndex = 1 Then
                        c.RecMoneyId = Me.slueRecMoneys.EditValue
                    End If
                End If
                If Not IsNothing(slueAccTransfers.EditValue) Then
                    If rdrgrpMoneySource.SelectedIndex = 2 Then
                        c.AccountTransferId = Me.slueAccTransfers.EditValue
                    End If
                End If

                ' Each tree node becomes one GroupAsset from columns 0, 2, 3 and 4; column 1 is
                ' not read. A cell that CType cannot convert throws, and the Catch below reports
                ' it as a general error.
                Dim newAssets As New List(Of GroupAsset)
                For index As Integer = 0 To trlsNewAssets.Nodes.Count - 1
                    Dim newAsset As New GroupAsset
                    newAsset.AssetTypeId = CType(trlsNewAssets.Nodes(index)(0), Integer)
                    newAsset.Count = CType(trlsNewAssets.Nodes(index)(2), Double)
                    newAsset.Serial = CType(trlsNewAssets.Nodes(index)(3), String)
                    newAsset.Number = CType(trlsNewAssets.Nodes(index)(4), String)
                    newAssets.Add(newAsset)
                Next
                c.Assets = newAssets
                ' A matching cost does not block the insert. It only asks for confirmation, and
                ' anything but Yes abandons the insert.
                If c.IsExistCost(_OptNama.ConnectionString) Then
                    If Not XtraMessageBox.Show(_msg.hh(144845), _msg.hh(32396), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes Then
                        Exit Sub
                    End If
                End If
                ' The returned ID is shown in the confirmation label and passed to the division
                ' dialog, so it must come from this call before either is used.
                Dim NewID As Integer = c.AddExpensePayment(_UserID, _OptNama.ConnectionString)

                lblInsertedMessage.Text = _msg.hh(144932) & NewID & _msg.hh(144973)

                FlyoutPanel1.ShowPopup()
                ' Setting this flag makes FormClosing return Yes as the dialog result, so the
                ' caller learns a record was saved even if more entries follow.
                Me.DialogSuccess = True
                If Me.tsRemindingDevide.IsOn Then
                    ' The division offer appears only when the toggle is on and a division method
                    ' text exists for this cost kind and group; an empty text skips it.
                    If CostKinds.GetCostKindDivisionMethodAsText(Me.CostKindSelector1.EditValue, Me.GroupSelector1.EditValue, _OptNama.ConnectionString).Length > 0 Then
                        If XtraMessageBox.Show(_msg.hh(144994), _msg.hh(32396), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes Then
                            Dim frm As New optHazinehDevideByParameter
                            frm.CostId = NewID
                            frm.ShowDialog()
                        End If
                    End If

                End If

                ' When the form stays open, only per-entry fields are cleared. The account, group,
                ' cost and pay dates and project are kept for the next entry, and the period dates
                ' are kept when tsKeepPeriodDates is on.
                If Me.tsCloseFormAfterInsert.IsOn Then
                    Me.Close()
                Else
                    Me.CostKindSelector1.EditValue = 0
                    Me.CalcEditCostValue.EditValue = Nothing
                    Me.CalcEditSubscription.EditValue = 0
                    If Not Me.tsKeepPeriodDates.IsOn Then
                        Me.PersianDatePickerCostStartPeriod.PersianText.Text = ""
                        Me.PersianDatePickerCostEndPeriod.PersianText.Text = ""
                    End If

                    Me.txtGroupUsage.Text = ""
                    Me.txtBranch.Text = ""
                    Me.MemoExEditExpenseComment.Text = ""

                    Me.CalcEditPaidAmount.EditValue = Nothing
                    Me.txtRefNo.Text = ""
                    Me.SearchLookUpEditCheques.EditValue = Nothing
                    Me.MemoExEditPaymentComment.Text = ""
                    ' The defaults return to status 0 (fully paid) and pay kind 1 (Transfer).
                    Me.rdgrpPayStatus.SelectedIndex = 0
                    Me.rdrgrpPayKind.SelectedIndex = 1
                    Me.ContractorSelector1.EditValue = 0
                    Me.rdrgrpMoneySource.SelectedIndex = 0
                    Me.CalcEditKarmozd.Value = 0
                    Me.trlsNewAssets.Nodes.Clear()
                    ' The balance is reloaded after the insert, so later checks and the
                    ' after-payment label start from a fresh value.
                    Me.Mojodi = Zenrerix.Core.Access.Statistics.LoadMojodi(Me.cmbAccounts.EditValue, _OptNama.ConnectionString, ChequeStatus.IsCurrentAccountCheq, "")

                End If
            Catch ex As Exception
                ' Two exception messages are matched by exact text to specific explanations. Any
                ' other exception is shown with its own message inside a general format.
                If ex.Message = _msg.hh(102008) Then
                    DevExpress.XtraEditors.XtraMessageBox.Show(_msg.hh(102039), _msg.hh(14553), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ElseIf ex.Message = _msg.hh(102154) Then
                    Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(_msg.hh(102189), _msg.hh(14553), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Else
                    DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(_msg.hh(1811), _msg.hh(1922), ex.Message), _msg.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End If
            End Try
        End If
    End Sub


    ''' <summary>
    ''' DialogSuccess is only ever set after a successful insert, so cancelling without saving
    ''' leaves the dialog result unchanged.
    ''' </summary>
    Private Sub optHazinehAdd_FormClosing(ByVal e As System.Object, ByVal o As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogSuccess Then
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        End If
    End Sub
    Private Sub cmbAccounts_SelectedIndexChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles cmbAccounts.SelectedIndexChanged
        ' Selecting an account reloads its balance and cheques, refreshes the projected balance,
        ' and reloads the account transfer list. Any failure is shown in one general error box.
        If Not IsNothing(Me.cmbAccounts.EditValue) Then
            Try
                Me.Mojodi = Zenrerix.Core.Access.Statistics.LoadMojodi(Me.cmbAccounts.EditValue, _OptNama.ConnectionString, ChequeStatus.IsCurrentAccountCheq, "")
                If Me.rdrgrpPayKind.SelectedIndex = 2 Then
                    lciCheques.Enabled = True
                End If
                Me.LoadCheques()
                ' Example: a balance of 10,000 with 2,500 entered shows 7,500 as the balance after
                ' payment.
                If Me.CalcEditPaidAmount.EditValue > 0 Then
                    Me.lblMojodiAfter.Text = _msg.hh(120861) + (Convert.ToDouble(Me.Mojodi - Me.CalcEditPaidAmount.EditValue)).ToString(_msg.hh(34689)) + _msg.hh(38132)
                    FlyoutPanel2.ShowBeakForm()
                End If
                ' The wait dialog is closed in Finally, so it disappears even if loading the
                ' transfer list throws.
                Dim w As New WaitDialogForm(_msg.hh(101466), _msg.hh(46922))
                Try
                    'first paramter(accID) must set to "0" cause otherwise it would be same just like previous account which is choosed
                    Me.slueAccTransfers.Properties.DataSource = AccountTransfer.List(_OptNama.ConnectionString, 0, Me.cmbAccounts.EditValue)
                Finally
                    w.Close()
                End Try
            Catch ex As Exception
                DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(_msg.hh(1811), _msg.hh(1922), ex.Message), _msg.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub

    Private Sub tsCloseFormAfterInsert_Toggled(ByVal e As System.Object, ByVal o As System.EventArgs) Handles tsCloseFormAfterInsert.Toggled
        ' SetDefaultState guards against saving when the switch is set from code. A user toggle
        ' writes the per-user setting and then reloads every setting into _AllSettings, so later
        ' GetSetting reads see the change.
        If Not Me.SetDefaultState Then
            If Me.tsCloseFormAfterInsert.IsOn Then
                Settings.SetSettingValue(_msg.hh(144559), _msg.hh(14471), _UserID, _OptNama.ConnectionString)
            Else
                Settings.SetSettingValue(_msg.hh(144559), _msg.hh(14568), _UserID, _OptNama.ConnectionString)
            End If
            _AllSettings = Settings.GetAllSettingValues(_OptNama.ConnectionString)
        End If
    End Sub

    Private Sub tsCheckMojodi_Toggled(ByVal e As System.Object, ByVal o As System.EventArgs) Handles tsCheckMojodi.Toggled
        ' This uses the same pattern as the close-after-insert switch, for the setting that turns
        ' the balance check in the insert handler on or off.
        If Not Me.SetDefaultState Then
            If Me.tsCheckMojodi.IsOn Then
                Settings.SetSettingValue(_msg.hh(120910), _msg.hh(14471), _UserID, _OptNama.ConnectionString)
            Else
                Settings.SetSettingValue(_msg.hh(120910), _msg.hh(14568), _UserID, _OptNama.ConnectionString)
            End If
            _AllSettings = Settings.GetAllSettingValues(_OptNama.ConnectionString)
        End If
    End Sub

    Private Sub CalcEditPaidAmount_EditValueChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles CalcEditPaidAmount.EditValueChanged
        If Not IsNothing(Me.cmbAccounts.EditValue) Then
            ' The projection uses the cached Mojodi from the last account load or insert, so it
            ' can lag behind the stored balance until one of those runs again.
            If Me.CalcEditPaidAmount.EditValue > 0 Then
                Me.lblMojodiAfter.Text = _msg.hh(120861) + (Convert.ToDouble(Me.Mojodi - Me.CalcEditPaidAmount.EditValue)).ToString(_msg.hh(34689)) + _msg.hh(38132)
                FlyoutPanel2.ShowBeakForm()
            End If
        End If
    End Sub

    Private Sub SearchLookUpEditProject_ButtonClick(ByVal e As System.Object, ByVal o As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchLookUpEditProject.ButtonClick
        ' Only the Glyph-kind button opens the add-project dialog.
        If o.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            Dim frm As New optProjectsAdd
            ' The project list is refilled before the new ID is assigned, so the lookup can find
            ' the new row and show it.
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                FillProjectsCombo()
                Me.SearchLookUpEditProject.EditValue = frm.ProjectId
            End If
        End If
    End Sub

    Private Sub rdrgrpMoneySource_SelectedIndexChanged(ByVal e As System.Object, ByVal o As System.EventArgs) Handles rdrgrpMoneySource.SelectedIndexChanged
        ' Index 0 hides both source lookups, 1 shows received money, 2 shows account transfers.
        ' Only the item for the active source is visible, matching the copy rules in the insert
        ' handler.
        Select Case Me.rdrgrpMoneySource.SelectedIndex
            Case 0
                Me.lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Case 1
                Me.lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                ' Received money is loaded only on the first switch to this source. Later switches
                ' reuse the data source already assigned.
                If IsNothing(Me.slueRecMoneys.Properties.DataSource) Then
                    Dim w As New WaitDialogForm(_msg.hh(101466), _msg.hh(46922))
                    Try
                        Me.slueRecMoneys.Properties.DataSource = Zenrerix.Core.Access.Payments.ListPayments(_msg.hh(30026), _msg.hh(74769), _msg.hh(24693), _msg.hh(4797), _msg.hh(99465), _msg.hh(4846), _msg.hh(47522), False, "", "", ChequeStatus.IsCurrentAccountCheq, False, _msg.hh(99468), New ArrayList, _msg.hh(99465), _msg.hh(99521), _msg.hh(3919), _OptNama.ConnectionString, 0, 0, False, True, "", "", "", "", "", True, False, "", True, True, PayMethods.All, False, False)
                    Finally
                        w.Close()
                    End Try
                End If


            Case 2
                Me.lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End Select
    End Sub

    Private Sub gvwPayList_CustomColumnDisplayText(ByVal e As System.Object, ByVal o As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs)
        Try

            ' Only one column gets new text. A value outside these cases keeps its default text,
            ' and any exception is swallowed so drawing the grid never fails.
            If o.Column.FieldName = _msg.hh(99729) Then
                Select Case o.Value
                    Case _msg.hh(101591)
                        o.DisplayText = _msg.hh(99779)
                    Case _msg.hh(101600)
                        o.DisplayText = _msg.hh(38196)
                    Case _msg.hh(101609)
                        o.DisplayText = _msg.hh(38221)
                    Case _msg.hh(4407)
                        o.DisplayText = _msg.hh(99744)
                    Case _msg.hh(101622)
                        o.DisplayText = _msg.hh(1689)
                    Case _msg.hh(101651)
                        o.DisplayText = _msg.hh(101678)
                    Case _msg.hh(101717)
                        o.DisplayText = _msg.hh(101730)
                    Case _msg.hh(69646)
                        o.DisplayText = _msg.hh(101757)
                    Case _msg.hh(101790)
                        o.DisplayText = _msg.hh(7156)
                End Select
            End If
        Catch ex As Exception

        End Try



    End Sub

    Private Sub chkUseTahator_CheckedChanged(ByVal e As System.Object, ByVal o As System.EventArgs)
        ' When checked, the account is forced to the ID stored in settings and the account item is
        ' disabled. Unchecking re-enables it but leaves the forced account selected.
        If Me.chkUseTahator.Checked Then

            Me.cmbAccounts.EditValue = Convert.ToInt32(GetSetting(_msg.hh(7182), _msg.hh(7209)))
            Me.lciAccount.Enabled = False
        Else
            Me.lciAccount.Enabled = True
        End If
    End Sub

    Private Sub CostKindSelector1_TextChanged()
        Try
            ' Only a positive cost kind triggers the lookup. Its existing costs are sorted, and
            ' the first row's non-null value fills the start period, but only while that field is
            ' still empty, so a date typed by the user is never overwritten.
            If Me.CostKindSelector1.EditValue > 0 Then
                Dim costs As DataTable = CostsAndPayments.GetCosts(New List(Of Integer), New List(Of Integer) From {Me.CostKindSelector1.EditValue}, _OptNama.ConnectionString, False, False, 0, "", "", 0, DivisionStatus.CalculateWithEndPeriod)
                If costs.Rows.Count > 0 Then
                    ' The sort is applied to DefaultView, so Item(0) below reads the first row in
                    ' that order, not the table's stored order.
                    costs.DefaultView.Sort = _msg.hh(145061)
                    If Not IsDBNull(costs.DefaultView.Item(0).Item(_msg.hh(48206))) Then
                        If Me.PersianDatePickerCostStartPeriod.PersianText.Text = "" Then Me.PersianDatePickerCostStartPeriod.PersianText.Text = costs.DefaultView.Item(0).Item(_msg.hh(48206))
                    End If
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub


End Class
