Imports Zenrerix.Core.Access
Imports Zenrerix.Core
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraLayout.Utils

Partial Public Class optDaryafteVajh
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Hidden in FormClosing when it has been created.
    ''' </summary>
    Private wud As WaitDialogForm
    Private curDuesType As Zenrerix.Core.BaseDuesType

    Private Sub On_SelectedPayKind_Changed(sender As Object, e As EventArgs) Handles rdrgrpPayKind.SelectedIndexChanged
        ' Indexes 0, 1 and 3 show the reference number and hide the cheque group. Index 2 does the
        ' reverse.
        If rdrgrpPayKind.SelectedIndex = 0 Or rdrgrpPayKind.SelectedIndex = 1 Or rdrgrpPayKind.SelectedIndex = 3 Then
            lciRefNo.Visibility = LayoutVisibility.Always
            lcgCheque.Visibility = LayoutVisibility.Never
        ElseIf rdrgrpPayKind.SelectedIndex = 2 Then
            lciRefNo.Visibility = LayoutVisibility.Never
            lcgCheque.Visibility = LayoutVisibility.Always
            ' When there is only one account, it is picked automatically for cheques.
            If cmbAccounts.Properties.Items.Count = 1 Then
                cmbAccounts.SelectedIndex = 0
            End If
        End If

        ' The pay kind is stored as its radio index, so reordering the radio items changes what
        ' saved values mean. There is no isloading check, so a change made during loading is
        ' stored too.
        If tsRememberLastPayKind.IsOn Then
            Settings.SetSettingValue(SettingBank.LastPayKind, CType(rdrgrpPayKind.SelectedIndex, String), A.k.UserId, A.l.Connection.ConnectionString)
            ' The cached settings are reloaded after each write so rsm.LastReadSettings matches the
            ' stored value.
            rsm.LastReadSettings = Settings.GetAllSettingValues(A.l.Connection.ConnectionString)
        End If

    End Sub

    Private Sub On_PayValue_changed(sender As Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles CalcEditMoney.EditValueChanging
        If e.NewValue.ToString <> "" Then
            ' Edits that would exceed Double.MaxValue are cancelled. An empty value is let
            ' through.
            If (e.NewValue > Double.MaxValue) Then e.Cancel = True
        End If
    End Sub


    Private Sub prFillPerson(ByVal idPerson As Integer)

        prFillUnitsCMB(idPerson)
        Dim dt As DataTable = Payments.ListLastPayments("", "", A.l.Connection.ConnectionString, idPerson)
        If dt.Rows.Count > 0 Then
            ' Only the TypePay of the first row returned by ListLastPayments is shown.
            btnSavabegh.Text = "پرداخت آخر : " & dt.Rows(0)("TypePay")

            lcgSavabegh.Enabled = True
        Else
            btnSavabegh.Text = "پرداختی مشاهده نشد"

            lcgSavabegh.Enabled = False
        End If

        Dim person = Persons.GetPerson(idPerson, A.l.Connection.ConnectionString)

        Dim NoLockedValue As Double = CreditLockUnlock.GetLockedCreditAmountOf(idPerson, -1, CreditLockType.General_Lock, A.l.Connection.ConnectionString, "")

        ' Locked credit is removed from the spendable credit, and a negative result is clamped to
        ' 0. Example: credit 3000, locked 1000 gives 2000; locked 4000 gives 0.
        Dim curOldCredit As Double = person.Credit - NoLockedValue

        If curOldCredit < 0 Then
            curOldCredit = 0
        End If

        rsm.SafeInvoke(txtOldCredit, Sub() txtOldCredit.EditValue = curOldCredit)

        rsm.SafeInvoke(txtAccountOwner, Sub() txtAccountOwner.EditValue = person.Name)

        ' The amount received is reset only when unknownrecmoneyidtochange is 0. Otherwise the
        ' amount already in CalcEditMoney is kept.
        If unknownrecmoneyidtochange = 0 Then
            rsm.SafeInvoke(CalcEditMoney, AddressOf ResetPayValue)
        End If

        Call SetAllDuesToEntireValue()

    End Sub

    Private Sub prFillUnitsCMB(ByVal PersonID As Integer)
        ' fill unit cmb     
        Dim dt As DataTable = PersonUnit.GetUnitsOfPerson(PersonID, A.l.Connection.ConnectionString, 0, True)

        SearchLookUpEditUnits.Properties.DataSource = dt
        ' With fewer than two units the unit selector is hidden and its EditValue is cleared.
        If dt.Rows.Count < 2 Then
            SearchLookUpEditUnits.EditValue = Nothing
            lciDuesOf.Visibility = LayoutVisibility.Never
            lciDuesOfEmptySpace.Visibility = LayoutVisibility.Never
        Else
            ' Clearing the selection means the due lookup runs with unit ID 0. If the value
            ' changes, EditValueChanged also refills the grid, so the call below can fill it a
            ' second time.
            SearchLookUpEditUnits.EditValue = Nothing
            lciDuesOf.Visibility = LayoutVisibility.Always
            lciDuesOfEmptySpace.Visibility = LayoutVisibility.Always
        End If

        Dim comboText As String = prFillGridDues()
    End Sub

    Private Function prFillGridDues() As String

        Try

            ' A unit ID of 0 is passed when no unit is selected.
            Dim tmpUnitID As Integer = 0
            If Not IsNothing(SearchLookUpEditUnits.EditValue) Then
                tmpUnitID = CType(SearchLookUpEditUnits.EditValue, Integer)
            End If

            Dim allDues = Dues.GetPersonDues(PersonSelector1.EditValue, A.l.Connection.ConnectionString, tmpUnitID, tsShowOwnerDuesForTenant.IsOn, tsShowTenantDuesForOwner.IsOn, False, tsShowOldResidnetsDues.IsOn, False)

            rsm.SafeInvoke(trlsDues, AddressOf ClearDuesNodes)

            ' Every branch below appends the same value layout: ID, Kind, DueDate, Amount, 0,
            ' Description, 0, then the unit ID or -1, as a row of the list, whatever A_ForOwner,
            ' A_ForTenant or A_OldResident hold.
            For i As Integer = 0 To allDues.Count - 1
                If allDues(i).A_ForOwner Then

                    If allDues(i).A_OldResident Then
                        If allDues(i).UnitIDNew = 0 Then

                            ' The lambda reads the loop variable i when it runs, so every
                            ' SafeInvoke call here must run it before the loop moves on; otherwise
                            ' it would read a later due.
                            rsm.SafeInvoke(trlsDues, Sub()
                                                         Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode
                                                         newNode = trlsDues.AppendNode(New Object() {allDues(i).ID, allDues(i).Kind, allDues(i).DueDate, allDues(i).Amount, 0, _
                                                                               allDues(i).Description, 0, -1}, -1)
                                                     End Sub)

                        Else
                            rsm.SafeInvoke(trlsDues, Sub()
                                                         Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode
                                                         newNode = trlsDues.AppendNode(New Object() {allDues(i).ID, allDues(i).Kind, allDues(i).DueDate, allDues(i).Amount, 0, _
                                                                               allDues(i).Description, 0, allDues(i).UnitIDNew}, -1)
                                                     End Sub)

                        End If

                    Else

                        If allDues(i).UnitIDNew = 0 Then

                            rsm.SafeInvoke(trlsDues, Sub()
                                                         Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode
                                                         newNode = trlsDues.AppendNode(New Object() {allDues(i).ID, allDues(i).Kind, allDues(i).DueDate, allDues(i).Amount, 0, _
                                                                               allDues(i).Description, 0, -1}, -1)
                                                     End Sub)

                        Else

                            rsm.SafeInvoke(trlsDues, Sub()
                                                         Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode
                                                         newNode = trlsDues.AppendNode(New Object() {allDues(i).ID, allDues(i).Kind, allDues(i).DueDate, allDues(i).Amount, 0, _
                                                                               allDues(i).Description, 0, allDues(i).UnitIDNew}, -1)
                                                     End Sub)

                        End If

                    End If

                ElseIf allDues(i).A_ForTenant Then

                    If allDues(i).A_OldResident Then

                        If allDues(i).UnitIDNew = 0 Then

                            rsm.SafeInvoke(trlsDues, Sub()
                                                         Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode
                                                         newNode = trlsDues.AppendNode(New Object() {allDues(i).ID, allDues(i).Kind, allDues(i).DueDate, allDues(i).Amount, 0, _
                                                                               allDues(i).Description, 0, -1}, -1)
                                                     End Sub)
                        Else
                            rsm.SafeInvoke(trlsDues, Sub()
                                                         Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode
                                                         newNode = trlsDues.AppendNode(New Object() {allDues(i).ID, allDues(i).Kind, allDues(i).DueDate, allDues(i).Amount, 0, _
                                                                               allDues(i).Description, 0, allDues(i).UnitIDNew}, -1)
                                                     End Sub)
                        End If

                    Else

                        If allDues(i).UnitIDNew = 0 Then

                            rsm.SafeInvoke(trlsDues, Sub()
                                                         Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode
                                                         newNode = trlsDues.AppendNode(New Object() {allDues(i).ID, allDues(i).Kind, allDues(i).DueDate, allDues(i).Amount, 0, _
                                                                               allDues(i).Description, 0, -1}, -1)
                                                     End Sub)
                        Else
                            rsm.SafeInvoke(trlsDues, Sub()
                                                         Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode
                                                         newNode = trlsDues.AppendNode(New Object() {allDues(i).ID, allDues(i).Kind, allDues(i).DueDate, allDues(i).Amount, 0, _
                                                                               allDues(i).Description, 0, allDues(i).UnitIDNew}, -1)
                                                     End Sub)
                        End If

                    End If

                Else

                    If allDues(i).UnitIDNew = 0 Then

                        rsm.SafeInvoke(trlsDues, Sub()
                                                     Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode
                                                     newNode = trlsDues.AppendNode(New Object() {allDues(i).ID, allDues(i).Kind, allDues(i).DueDate, allDues(i).Amount, 0, _
                                                                           allDues(i).Description, 0, -1}, -1)
                                                 End Sub)
                    Else
                        rsm.SafeInvoke(trlsDues, Sub()
                                                     Dim newNode As DevExpress.XtraTreeList.Nodes.TreeListNode
                                                     newNode = trlsDues.AppendNode(New Object() {allDues(i).ID, allDues(i).Kind, allDues(i).DueDate, allDues(i).Amount, 0, _
                                                                           allDues(i).Description, 0, allDues(i).UnitIDNew}, -1)
                                                 End Sub)
                    End If

                End If

            Next

            ' Sorting is by the value of the type column, then by due date ascending.
            'order by type
            trlscolDueType.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
            'Order By Date
            TrlscolDueDate.SortOrder = SortOrder.Ascending

        Catch ex As Exception
            ' Any failure while filling the grid is shown as a message, and the tree may be left
            ' part-filled.
            XtraMessageBox.Show(String.Format(rsm.lbvString1, rsm.lbvString3, ex.Message), rsm.lbvString5, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Function

    Private Sub On_SearchLookUpEditUnits_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SearchLookUpEditUnits.EditValueChanged

        Dim comboText As String = prFillGridDues()


    End Sub

    Private Sub On_SearchLookUpEditUnits_CustomDisplayText(sender As Object, e As DevExpress.XtraEditors.Controls.CustomDisplayTextEventArgs) Handles SearchLookUpEditUnits.CustomDisplayText

        Dim view As DevExpress.XtraEditors.SearchLookUpEdit = TryCast((sender), DevExpress.XtraEditors.SearchLookUpEdit)

        ' Without a matching data row the default display text is kept.
        Dim val As Integer = view.Properties.View.GetRowHandle(view.Properties.GetIndexByKeyValue(view.EditValue))
        'obtain the underlying View
        If view.Properties.View.IsDataRow(val) Then
            'If the underlying DATA source is a DataTable
            Dim dr As DataRow = view.Properties.View.GetDataRow(val)
            ' The text is shown as the group name followed by the door number in parentheses, for
            ' example "Block A(12)". The group name is looked up on every display.
            e.DisplayText = String.Format("{0}({1})", Groups.GetGroupName(CInt(dr("GroupID")), A.l.Connection.ConnectionString), dr("DoorNo"))
        End If
    End Sub

    Private Sub On_TrlsDues_CellValueChanged(sender As Object, e As DevExpress.XtraTreeList.CellValueChangedEventArgs) Handles trlsDues.CellValueChanged

        Dim b As Boolean = checkNewCredit()

    End Sub

    Private Function checkNewCredit() As Boolean
        Try

            If txtOldCredit.EditValue.ToString = "" Then
                txtOldCredit.EditValue = 0
            End If

            ' New credit starts as old credit plus the amount received, and each node's pay value
            ' is taken off below. Example: old 500 plus received 2000 is 2500; pays of 1000 and
            ' 800 leave 700.
            Dim newCredit As Double = Convert.ToDouble(txtOldCredit.EditValue) + Convert.ToDouble(CalcEditMoney.Value)

            If A.l.SettingValue(kSettingName_AutoCalcTedadiVojuhPardakhti, "false") = "true" Then
                Dim sumDues As Double = 0
                ' TreeList.Nodes holds only the top-level nodes, so this sum and the loop below do
                ' not visit child nodes.
                For index As Integer = 0 To trlsDues.Nodes.Count - 1
                    sumDues += trlsDues.Nodes(index).GetValue(trlscolDueValue)
                Next
                ' The due sum is checked against the credit only when the auto-calc setting is
                ' "true". Otherwise only the per-node check below applies.
                If sumDues > newCredit Then
                    Dim titleOfMessage As String = "خطا          "
                    Dim mainText As String = "بدهی های انتخاب شده از سقف طلب ساکن بیشتر است. لطفا تعداد وجوه پرداختی را کاهش دهید"
                    Dim msgResult As DialogResult

                    msgResult = XtraMessageBox.Show(mainText, titleOfMessage)
                    Return False
                End If
            End If
            For index As Integer = 0 To trlsDues.Nodes.Count - 1

                ' The first node whose pay value exceeds its due value stops the check.
                ' txtNewCredit then keeps its previous value.
                If trlsDues.Nodes(index).GetValue(trlscolPayValue) > trlsDues.Nodes(index).GetValue(trlscolDueValue) Then
                    XtraMessageBox.Show(" وجه برداخت شده از میزان بدهی نود بیشتر است", "خطا          ")
                    Return False
                End If
                newCredit -= trlsDues.Nodes(index).GetValue(trlscolPayValue)
            Next
            txtNewCredit.EditValue = newCredit

            ' The result is false whenever the validation provider rejects an editor, even if the
            ' amounts are consistent.
            Return DxValidationProvider1.Validate
        Catch ex As Exception
            Dim resault As DialogResult = XtraMessageBox.Show(String.Format(rsm.lbvString1, rsm.lbvString3, ex.Message), rsm.lbvString5, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return False
        End Try
    End Function

    Private Function checkNewCreditForIncome() As Boolean
        Try
            For index As Integer = 0 To trlsDues.Nodes.Count - 1
                ' Returns True as soon as any top-level node has a pay value above 0. It returns
                ' False for an empty tree or on an error.
                If trlsDues.Nodes(index).GetValue(trlscolPayValue) > 0 Then
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(rsm.lbvString1, rsm.lbvString3, ex.Message), rsm.lbvString5, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return False
        End Try
    End Function

    Private Sub On_cmbIsAutoCutMandeHezar_Toggled(ByVal sender As Object, ByVal e As EventArgs) Handles tsAutoCalc.Toggled
        ' Settings are written only when isloading is False, so restoring switch states while
        ' loading does not write them back.
        If isloading = False Then
            If tsAutoCalc.IsOn Then
                Settings.SetSettingValue(kSettingName_AutoCalcTedadiVojuhPardakhti, "true", A.k.UserId, A.l.Connection.ConnectionString)
                ' The grid is refilled only when auto-calc is turned on, not when it is turned
                ' off.
                Dim comboText As String = prFillGridDues()
            Else
                Settings.SetSettingValue(kSettingName_AutoCalcTedadiVojuhPardakhti, "false", A.k.UserId, A.l.Connection.ConnectionString)
            End If
            rsm.LastReadSettings = Settings.GetAllSettingValues(A.l.Connection.ConnectionString)
        End If
    End Sub

    Private Sub On_cmbPrintResid_Toggled(sender As Object, e As EventArgs) Handles tsPrintResid.Toggled
        If isloading = False Then
            If tsPrintResid.IsOn Then
                Settings.SetSettingValue(kSettingName_PrintResidAfterPayment, "true", A.k.UserId, A.l.Connection.ConnectionString)
            Else
                Settings.SetSettingValue(kSettingName_PrintResidAfterPayment, "false", A.k.UserId, A.l.Connection.ConnectionString)
            End If
            rsm.LastReadSettings = Settings.GetAllSettingValues(A.l.Connection.ConnectionString)
        End If

        ' Visibility and the per-payment check box are updated outside the isloading check, so
        ' they follow the switch during loading as well.
        If tsPrintResid.IsOn Then
            lciPrintResidForThis.Visibility = LayoutVisibility.Always
            chkPrintResidForThis.Checked = True
        Else
            lciPrintResidForThis.Visibility = LayoutVisibility.Never
            chkPrintResidForThis.Checked = False
        End If

    End Sub

    Private Sub on_TimerPreSelect_Tick(sender As Object, e As EventArgs) Handles TimerPreSelect.Tick
        ' The timer is disabled first so the pre-selection runs only once.
        TimerPreSelect.Enabled = False
        PersonSelector1.EditValue = preselectedPersonID
        ' preSelectedDuesIDs must not be Nothing here. The date is applied only when at least one
        ' due is pre-selected.
        If preSelectedDuesIDs.Count > 0 Then
            ' The amount is set after the person is assigned. prFillPerson resets the amount, so
            ' doing this the other way round could lose the sum. Example: dues of 1200 and 800
            ' give 2000.
            CalcEditMoney.EditValue = 0
            For Each pre As Integer In preSelectedDuesIDs
                Dim d = Dues.GetDueEntity(pre, A.l.Connection.ConnectionString)
                CalcEditMoney.EditValue += d.Amount
            Next
            PersianDatePickerRecDate.PersianText.Text = preSelectedDate
        End If
    End Sub


    Private Sub On_TsShowOwnerDuesForTenant_Toggled(sender As Object, e As EventArgs) Handles tsShowOwnerDuesForTenant.Toggled
        If isloading = False Then
            If tsShowOwnerDuesForTenant.IsOn Then
                Settings.SetSettingValue(kSettingName_ShowOwnerDuesForTenant, "true", A.k.UserId, A.l.Connection.ConnectionString)
            Else
                Settings.SetSettingValue(kSettingName_ShowOwnerDuesForTenant, "false", A.k.UserId, A.l.Connection.ConnectionString)
            End If
            rsm.LastReadSettings = Settings.GetAllSettingValues(A.l.Connection.ConnectionString)
            ' The dues are reloaded with the new owner/tenant filter.
            Dim comboText As String = prFillGridDues()
        End If
    End Sub

    Private Sub On_TsShowTenantDuesForOwner_Toggled(sender As Object, e As EventArgs) Handles tsShowTenantDuesForOwner.Toggled
        If isloading = False Then
            If tsShowTenantDuesForOwner.IsOn Then
                Settings.SetSettingValue(kSettingName_ShowTenantDuesForOwner, "true", A.k.UserId, A.l.Connection.ConnectionString)
            Else
                Settings.SetSettingValue(kSettingName_ShowTenantDuesForOwner, "false", A.k.UserId, A.l.Connection.ConnectionString)
            End If
            rsm.LastReadSettings = Settings.GetAllSettingValues(A.l.Connection.ConnectionString)
            Dim comboText As String = prFillGridDues()
        End If
    End Sub

    Private Sub On_TrlsDues_DoubleClick(sender As Object, e As EventArgs) Handles trlsDues.DoubleClick
        If Not IsNothing(trlsDues.FocusedNode) Then
            If trlsDues.FocusedNode(trlscolPayValue) = 0 Then
                ' A node is filled only when its due type matches curDuesType, or when curDuesType
                ' is Unknown, which accepts every type.
                If (trlsDues.FocusedNode(trlscolDueType) = curDuesType Or curDuesType = BaseDuesType.Unknown) Then
                    ' A zero pay value is set to the full due when the remaining new credit covers
                    ' it, else to the remaining credit. Example: due 1500 with credit 1000 pays
                    ' 1000. A non-zero pay value is cleared to 0.
                    If txtNewCredit.EditValue >= trlsDues.FocusedNode(trlscolDueValue) Then
                        trlsDues.FocusedNode(trlscolPayValue) = trlsDues.FocusedNode(trlscolDueValue)
                    Else
                        trlsDues.FocusedNode(trlscolPayValue) = Convert.ToDouble(txtNewCredit.EditValue)
                    End If
                End If

            Else
                trlsDues.FocusedNode(trlscolPayValue) = 0
            End If

            Dim b As Boolean = checkNewCredit()
        End If

    End Sub

    Private Sub On_cmbPayValue_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles CalcEditMoney.ButtonClick

        ' Button index 1 steps through five captions in a loop: Next, then ForTenant, ForOwner,
        ' Specific, GasResidents, and back to Unknown. If the caption matches none of these,
        ' curDuesType does not change.
        If e.Button.Index = 1 Then
            Select Case e.Button.Caption
                Case btnNext.Caption
                    e.Button.Caption = btnDueOfPersonForAccount.Caption
                    curDuesType = BaseDuesType.ForTenant
                    lcgDues.Text = "بدهی انتخاب شده : " & grpDues_None & "/" & grpDues_forTenant

                Case btnDueOfPersonForAccount.Caption
                    e.Button.Caption = btnDueOfAccountForPerson.Caption
                    curDuesType = BaseDuesType.ForOwner
                    lcgDues.Text = "بدهی انتخاب شده : " & grpDues_None & "/" & grpDues_forOwner

                Case btnDueOfAccountForPerson.Caption
                    e.Button.Caption = btnForHesab.Caption
                    curDuesType = BaseDuesType.Specific
                    lcgDues.Text = "نوع بدهی انتخاب شده : " & grpDues_None & "/" & "واحد"

                Case btnForHesab.Caption
                    e.Button.Caption = btnForGasResidents.Caption
                    curDuesType = BaseDuesType.GasResidents
                    lcgDues.Text = "بدهی انتخاب شده : " & grpDues_None & "/" & grpDues_General

                Case btnForGasResidents.Caption
                    e.Button.Caption = btnNext.Caption
                    curDuesType = BaseDuesType.Unknown
                    lcgDues.Text = "بدهی انتخاب شده : " & grpDues_None & "/" & grpDues_All

            End Select
            btn_CalcEditPayValue_button_click(Nothing, Nothing)
        End If

        ' Buttons 1 and 2 set the amount received to the sum of due values whose type code matches
        ' curDuesType: 1 ForTenant, 2 ForOwner, 3 Specific, 4 GasResidents, 7 Tavanir. Unknown
        ' sums every due. Only top-level nodes are counted.
        If e.Button.Index = 2 Or e.Button.Index = 1 Then
            Select Case curDuesType
                Case BaseDuesType.Unknown
                    Dim totalDues As Double = 0
                    For index As Integer = 0 To trlsDues.Nodes.Count - 1
                        totalDues += trlsDues.Nodes(index).GetValue(trlscolDueValue)
                    Next
                    CalcEditMoney.EditValue = totalDues
                Case BaseDuesType.ForTenant
                    Dim totalDues As Double = 0
                    For index As Integer = 0 To trlsDues.Nodes.Count - 1
                        If trlsDues.Nodes(index).GetValue(trlscolDueType) = Convert.ToByte(1) Then
                            totalDues += trlsDues.Nodes(index).GetValue(trlscolDueValue)

                        End If
                    Next
                    CalcEditMoney.EditValue = totalDues
                Case BaseDuesType.ForOwner
                    Dim totalDues As Double = 0
                    For index As Integer = 0 To trlsDues.Nodes.Count - 1
                        If trlsDues.Nodes(index).GetValue(trlscolDueType) = Convert.ToByte(2) Then
                            totalDues += trlsDues.Nodes(index).GetValue(trlscolDueValue)
                        End If
                    Next
                    CalcEditMoney.EditValue = totalDues
                Case BaseDuesType.Specific
                    Dim totalDues As Double = 0
                    For index As Integer = 0 To trlsDues.Nodes.Count - 1
                        If trlsDues.Nodes(index).GetValue(trlscolDueType) = Convert.ToByte(3) Then
                            totalDues += trlsDues.Nodes(index).GetValue(trlscolDueValue)

                        End If
                    Next
                    CalcEditMoney.EditValue = totalDues
                Case BaseDuesType.GasResidents
                    Dim totalDues As Double = 0
                    For index As Integer = 0 To trlsDues.Nodes.Count - 1
                        If trlsDues.Nodes(index).GetValue(trlscolDueType) = Convert.ToByte(4) Then
                            totalDues += trlsDues.Nodes(index).GetValue(trlscolDueValue)

                        End If
                    Next
                    CalcEditMoney.EditValue = totalDues
                Case BaseDuesType.Tavanir
                    Dim totalDues As Double = 0
                    For index As Integer = 0 To trlsDues.Nodes.Count - 1
                        If trlsDues.Nodes(index).GetValue(trlscolDueType) = Convert.ToByte(7) Then
                            totalDues += trlsDues.Nodes(index).GetValue(trlscolDueValue)

                        End If
                    Next
                    CalcEditMoney.EditValue = totalDues
            End Select
        End If

    End Sub

    Private Sub On_BtnPayWithPOS_Click(sender As Object, e As EventArgs) Handles btnPayWithPOS.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    Private Sub On_optDaryafteVajh_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not IsNothing(wud) Then
            ' The wait dialog is hidden so it does not stay on screen after the form closes.
            wud.Hide()
        End If
    End Sub

    Private Sub On_TsSendSMS_Toggled(sender As Object, e As EventArgs) Handles tsSendSMS.Toggled
        If isloading = False Then
            If tsSendSMS.IsOn Then
                Settings.SetSettingValue(kSettingName_SendSMSAfterPayment, "true", A.k.UserId, A.l.Connection.ConnectionString)
            Else
                Settings.SetSettingValue(kSettingName_SendSMSAfterPayment, "false", A.k.UserId, A.l.Connection.ConnectionString)
            End If
            rsm.LastReadSettings = Settings.GetAllSettingValues(A.l.Connection.ConnectionString)

        End If
        ' Like the receipt switch, this runs during loading too, so the per-payment SMS box
        ' follows the saved setting.
        If tsSendSMS.IsOn Then
            lciSendSMSForThis.Visibility = LayoutVisibility.Always
            chkSendSMSForThis.Checked = True
        Else
            lciSendSMSForThis.Visibility = LayoutVisibility.Never
            chkSendSMSForThis.Checked = False
        End If


    End Sub

    Private Sub On_TsOnlyWithUnits_Toggled(sender As Object, e As EventArgs) Handles tsOnlyWithUnits.Toggled
        If isloading = False Then
            If tsOnlyWithUnits.IsOn Then
                Settings.SetSettingValue(kSettingName_ShowJustUnitPeople, "true", A.k.UserId, A.l.Connection.ConnectionString)
            Else
                Settings.SetSettingValue(kSettingName_ShowJustUnitPeople, "false", A.k.UserId, A.l.Connection.ConnectionString)
            End If
            rsm.LastReadSettings = Settings.GetAllSettingValues(A.l.Connection.ConnectionString)
            ' Changing this filter reloads the person list right away.
            LoadPersons(True)
        End If
    End Sub

End Class
