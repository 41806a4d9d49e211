' Loads one cost record chosen by CostId, splits it into per-unit shares through
' CostDivisionByParameter.DevideOneCost, and shows the resulting DataTable in the grid. On save,
' each positive row becomes a due, the cost is marked divided, and the chosen options are stored
' as settings keyed by cost kind. Each new due can also be paid from the person's available
' credit. dtDues (filled by DoCalc, read by save and print) and CostEntityDivision (loaded in
' Load) are shared by most handlers. doingAssign holds off setting writes and recalculation while
' Load fills controls; Load then clears it and runs DoCalc once, so a grid exists before Save.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core
Imports Zenrerix.DALAccess.EntityClasses
Imports Microsoft.Win32

Public Class optHazinehDevideByParameter

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' Runs in stages: quota check, dues-kind check, Yes/No/Cancel confirmation, bulk insert, cost
    ''' marked divided, settings stored, optional auto-pay, then close.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        ' The save is refused once Dues.GetCount reaches 50; only an information message is shown,
        ' and nothing is written.
        Dim nocallafeh As Integer = Core.Access.Dues.GetCount([Lib].DefaultDBConnection.ConnectionString)
        If nocallafeh >= 50 Then
            XtraMessageBox.Show(My.Resources.optHazinehDevideByParameter_LimitMessage, My.Resources.optHazinehDevideByParameter_LimitMessage_Caption, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        Else

            ' EditValue below 1 is treated as no dues kind chosen, and the save stops there.
            If DuesKindSelector1.EditValue < 1 Then
                Dim rslt As DialogResult = XtraMessageBox.Show(My.Resources.optHazinehDevideByParameter_NoDueKindSelected, BaseObjects.MessageCaption.Checking, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                Dim msg As String = My.Resources.optHazinehDevideByParameter_ConfirmDuesDevision
                ' Button2 (No) is the default button. Only Yes proceeds; No and Cancel leave the
                ' form open with nothing saved.
                Dim confirmrslt As DialogResult = XtraMessageBox.Show(msg, My.Resources.optHazinehDevideByParameter_ConfirmDuesDevision_Caption, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                Dim r As DataRow
                If confirmrslt = Windows.Forms.DialogResult.Yes Then

                    Try
                        Dim newDues As New List(Of Core.Access.Due)
                        Dim refCostId As Integer = -1

                        ' Reads the table from the last DoCalc, whose amounts are already rounded,
                        ' so the saved amounts match what the grid showed.
                        For i As Integer = 0 To dtDues.Rows.Count - 1
                            r = dtDues.Rows(i)
                            ' Rows with a zero or negative amount are skipped and get no due.
                            If r.Item("Amount") > 0 Then

                                ' Every new due starts unpaid, unshared and with PaidAmount 0. It
                                ' takes its date and group from the cost and is linked back to it
                                ' through CostId.
                                Dim nDue As New Core.Access.Due() With {.UnitIDNew = r.Item("UnitId"), .Amount = r.Item("Amount"),
                                                                        .DuesDate = CostEntityDivision.CostDate, .DuesKindId = DuesKindSelector1.EditValue, .PaidAmount = 0, .Paid = False, .Shared = False, .GroupId = CostEntityDivision.GroupId, .CostId = CostId}
                                ' Index 0 uses the row's DaysNumberPortion, 1 uses the cost's
                                ' start and finish dates, and 2 uses the custom memo text. Any
                                ' other index leaves AdditionalTitle unset.
                                Select Case rdgrpDueAdditionalTitleHow.SelectedIndex
                                    Case 0
                                        nDue.AdditionalTitle = String.Format(My.Resources.DuePropertyAdditionalTitle_DurationFormat, r.Item("DaysNumberPortion"))
                                    Case 1
                                        nDue.AdditionalTitle = String.Format(My.Resources.DuePropertyAdditionalTitle_StartToFinishDateFormat, CostEntityDivision.StartDate, CostEntityDivision.FinishDate)
                                    Case 2
                                        nDue.AdditionalTitle = MemoExEditDueAdditionalTitleCustomText.Text
                                End Select
                                nDue.PersonId = r.Item("PersonId")
                                ' One person-unit lookup runs per row, and its Id is read straight
                                ' from the result.
                                nDue.PersonUnitId = Core.Access.PersonUnit.GetPersonUnit(r.Item("UnitId"), r.Item("PersonId"), [Lib].DefaultDBConnection.ConnectionString).Id
                                If chkSpecDeadline.Checked Then
                                    ' The deadline is set only when the checkbox is on; otherwise
                                    ' the Due keeps its default.
                                    nDue.PaymentDeadline = PersianDatePickerSpecDeadline.PersianText.Text
                                End If

                                newDues.Add(nDue)
                            End If
                        Next

                        ' All dues are inserted in one call. The returned list is used from here
                        ' on, not newDues, because auto-pay needs the Id of each inserted due.
                        Dim insertedDues As List(Of Core.Access.Due) = Core.Access.Dues.InsertMultiDueEntity(newDues, Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)

                        ' A count of zero counts as failure: the cost is not marked divided, no
                        ' settings are saved, an error is shown, and the form stays open.
                        If insertedDues.Count > 0 Then
                            ' the costentity id is "CostId"
                            Zenrerix.Core.Access.CostsAndPayments.SetDevided(CostId, False, My.Resources.devide_Cost_devided + Core.Access.CostKinds.GetCostKindDivisionMethodAsText(CostEntityDivision.CostKindId, CostEntityDivision.GroupId, [Lib].DefaultDBConnection.ConnectionString), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
                            ' These keys end with CostKindId, so the dues kind, due-for and
                            ' residence-type choices are remembered per cost kind and read back in
                            ' Load. For cost kind 7, for example, each key is its resource prefix
                            ' followed by "7".
                            Zenrerix.Core.Access.Settings.SetSettingValue(My.Resources.SettingsName_DuesDivisionMethodIdFor & CostEntityDivision.CostKindId, CStr(DuesKindSelector1.EditValue), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
                            Zenrerix.Core.Access.Settings.SetSettingValue(My.Resources.SettingsName_DuesDivisionResidenceMethodIdFor & CostEntityDivision.CostKindId, CStr(cmbDueFor.SelectedIndex), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
                            Zenrerix.Core.Access.Settings.SetSettingValue(My.Resources.SettingsName_DuesResidenceTypeFor & CostEntityDivision.CostKindId, CStr(cmbResidenceType.SelectedIndex), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
                            ' The round step is stored only when rounding is on; otherwise the
                            ' previous stored value is kept.
                            If tsRoundValue.IsOn = True Then
                                Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.DivisionRoundValue), txtRoundAmount.Text, Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
                            End If
                            ' Reloads the cached settings so later [Lib].GetSetting calls see the
                            ' values just written.
                            [Lib].CurrentSettings = Zenrerix.Core.Access.Settings.GetAllSettingValues([Lib].DefaultDBConnection.ConnectionString)

                            ' Auto-pay goes through the inserted dues one by one and pays each
                            ' from the debtor's credit, after subtracting any credit locked for
                            ' payment edits.
                            If chkAutoPay.Checked Then
                                ' auto pay, if enabled
                                Dim d As Core.Access.Due
                                Dim paidCount As Integer = 0
                                For n As Integer = 0 To insertedDues.Count - 1
                                    d = insertedDues.Item(n)

                                    ' first see creditor has credit
                                    Dim pr As Core.Access.Person = Core.Access.Persons.GetPerson(d.PersonId, [Lib].DefaultDBConnection.ConnectionString)
                                    Dim lockedC As Double = Core.Access.CreditLockUnlock.GetLockedCreditAmountOf(pr.Id, -1, Core.CreditLockType.EditOrDeletePayment, [Lib].DefaultDBConnection.ConnectionString, "")
                                    Dim avlbleCredit As Double = pr.Credit - lockedC
                                    ' Locked credit can exceed the credit balance, so a negative
                                    ' result is clamped to zero.
                                    If avlbleCredit < 0 Then avlbleCredit = 0
                                    ' Condition 0 pays only when available credit covers the whole
                                    ' due. Condition 1 pays whenever any credit is left. Example:
                                    ' due 500, credit 300 — condition 0 skips it, condition 1 pays
                                    ' 300. Both sides of And/Or are always evaluated.
                                    If (cmbAutoPayCondition.SelectedIndex = 0 And avlbleCredit >= d.Amount) Or (cmbAutoPayCondition.SelectedIndex = 1 And avlbleCredit > 0) Then
                                        Dim duesToPay As New List(Of Core.Access.Due)
                                        Dim dsitem As New Core.Access.Due
                                        dsitem.Id = d.Id
                                        dsitem.A_DuesType = Core.BaseDuesType.NormalDue
                                        ' The payment is capped at the smaller of the due amount
                                        ' and the available credit, so a partial payment is
                                        ' possible under condition 1.
                                        dsitem.PaidAmount = Math.Min(Convert.ToDouble(d.Amount), avlbleCredit)
                                        duesToPay.Add(dsitem)
                                        Dim p As New Core.Access.Payments
                                        ' Amount 0 means the payment brings no new cash; the
                                        ' settled sum travels in the PaidAmount of the single due
                                        ' item.
                                        p.Amount = 0
                                        p.Comments = My.Resources.optHazinehDevideByParameter_AutoPaidCaption
                                        p.Date = PersianTools.GetPersianDate(Now)
                                        p.PersonID = pr.Id
                                        p.AllDues = duesToPay
                                        ' Pay returns the new payment id as a string, which is
                                        ' converted with CInt further down.
                                        Dim newPID As String = p.Pay(Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
                                        ' Reloads this person's dues for the same person-unit and
                                        ' sums A_RemainingAmount. The total is then stored on the
                                        ' payment as the balance left after it.
                                        Dim personDues As List(Of Core.Access.Due) = Core.Access.Dues.GetPersonDues(p.PersonID, [Lib].DefaultDBConnection.ConnectionString, d.PersonUnitId, False, False, False, False, True)
                                        Dim remainingAmount As Double = 0
                                        For ix As Integer = 0 To personDues.Count - 1
                                            remainingAmount += personDues.Item(ix).A_RemainingAmount
                                        Next
                                        p.SetRemainingDuesAmountOfPayment(CInt(newPID), remainingAmount, Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
                                        ' Counts every due that got a payment, partial or full.
                                        paidCount += 1
                                    End If
                                Next
                                ' The summary appears only if something was paid, and its wording
                                ' depends on the auto-pay condition.
                                If paidCount > 0 Then
                                    If cmbAutoPayCondition.SelectedIndex = 0 Then
                                        Dim rsltb As DialogResult = XtraMessageBox.Show(String.Format(My.Resources.optHazinehDevideByParameter_AutoPaidDueInfoFormat1, paidCount, cmbDueFor.Text), BaseObjects.MessageCaption.Checking, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                                    Else
                                        Dim rsltb As DialogResult = XtraMessageBox.Show(String.Format(My.Resources.optHazinehDevideByParameter_AutoPaidDueInfoFormat2, paidCount, cmbDueFor.Text), BaseObjects.MessageCaption.Checking, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

                                    End If

                                End If


                            End If

                            ' The success message and the close happen whether or not auto-pay ran
                            ' or paid anything.
                            Dim rslt As DialogResult = XtraMessageBox.Show(My.Resources.optHazinehDevideByParameter_postdivision, My.Resources.SuccessfulMessageBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                            Close()
                        Else
                            XtraMessageBox.Show(My.Resources.optHazinehDevideByParameter_devisionnotsuccsess, BaseObjects.MessageCaption.Checking, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                        End If

                    Catch ex As Exception
                        ' This handler does not undo any step already done before the exception
                        ' (dues inserted, settings written); it only reports the error.
                        XtraMessageBox.Show(String.Format(My.Resources.ErrorMessageFormat, My.Resources.operationNotSuccessful, ex.Message), My.Resources.ErrorMessageBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End Try

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Previews the grid with a title built from the cost type text.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        A.l.ShowPrintPreview(grdPortions, String.Format(My.Resources.ReportDevidationTemplate1, txtExpType.Text), 100, False)
    End Sub

    ''' <summary>
    ''' Updates the save button caption and enables the residence-type choice only for index 1.
    ''' Outside Load, it also stores the choice by its display text and recalculates.
    ''' </summary>
    Private Sub cmbDueFor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDueFor.SelectedIndexChanged
        btnSave.Text = My.Resources.optHazinehDevideByParameter_CalcBasisForThoseInResidence & cmbDueFor.Text
        Select Case cmbDueFor.SelectedIndex
            Case 0
                lciResidenceType.Enabled = False
            Case 1
                lciResidenceType.Enabled = True
            Case 2
                lciResidenceType.Enabled = False

        End Select
        If Not doingAssign Then
            Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.DivisionCalcMethod), cmbDueFor.Text, Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
            [Lib].CurrentSettings = Zenrerix.Core.Access.Settings.GetAllSettingValues([Lib].DefaultDBConnection.ConnectionString)

            ' With doingAssign set, the residence-type reset below does not trigger its own
            ' DoCalc, so the table is computed only once, by the call at the end.
            doingAssign = True
            Select Case cmbDueFor.SelectedIndex
                Case 0
                    cmbResidenceType.SelectedIndex = 0
                Case 1
                    lciResidenceType.Enabled = True
                Case 2
                    cmbResidenceType.SelectedIndex = 0
            End Select
            doingAssign = False
            DoCalc()
        End If
    End Sub
    ''' <summary>
    ''' Starts True so that handlers fired while Load sets control values neither write settings nor
    ''' recalculate. Load clears it once every control is set. The title-mode and deadline handlers
    ''' do not check it.
    ''' </summary>
    Dim doingAssign As Boolean = True
    ''' <summary>
    ''' Stores rounding on/off and recalculates, since DoCalc applies the rounding. The round-amount
    ''' field is enabled to match the switch even during Load.
    ''' </summary>
    Private Sub tsRoundValue_Toggled(sender As Object, e As EventArgs) Handles tsRoundValue.Toggled
        If Not doingAssign Then
            If tsRoundValue.IsOn = True Then
                Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.DivisionRoundEnabled), NameOf(My.Resources.DivisionMethd_Value1), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
            Else
                Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.DivisionRoundEnabled), NameOf(My.Resources.DivisionMethd_Value0), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
            End If
            [Lib].CurrentSettings = Zenrerix.Core.Access.Settings.GetAllSettingValues([Lib].DefaultDBConnection.ConnectionString)
            DoCalc()
        End If
        lciRoundAmount.Enabled = tsRoundValue.IsOn
    End Sub
    ''' <summary>
    ''' Must be set by the caller before the form loads; Load fetches the cost with it, and the new
    ''' dues carry it.
    ''' </summary>
    Public CostId As Integer = -1
    ''' <summary>
    ''' Loaded once in Load and read by DoCalc, the save, and the division-method button.
    ''' </summary>
    Dim CostEntityDivision As Zenrerix.DALAccess.EntityClasses.CostEntity
    Private Sub optHazinehDevideByParameter_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Setting values are stored as resource identifier names, because NameOf yields the
            ' member name as a string. The auto-filter row is shown only when the stored value
            ' equals the OptDynamic name.
            If [Lib].GetSetting(NameOf(My.Resources.OptBankIcerCounting), NameOf(My.Resources.OptStatic)) = NameOf(My.Resources.OptDynamic) Then
                GridViewPortions.OptionsView.ShowAutoFilterRow = True
            Else
                GridViewPortions.OptionsView.ShowAutoFilterRow = False
            End If
            CostEntityDivision = Zenrerix.Core.Access.CostsAndPayments.GetCostEntity(CostId, [Lib].DefaultDBConnection.ConnectionString)
            txtGroup.Text = Zenrerix.Core.Access.Groups.GetGroupName(CostEntityDivision.GroupId, [Lib].DefaultDBConnection.ConnectionString)
            ' Without both start and finish dates, the item at index 2 is removed, so DoCalc's
            ' date-range case cannot be picked for this cost.
            If CostEntityDivision.StartDate.Length = 0 Or CostEntityDivision.FinishDate.Length = 0 Then cmbResidenceType.Properties.Items.RemoveAt(2)


            RepositoryItemSearchLookUpEditUnits.DataSource = Core.Access.Units.GetUnitsWithCommonFields(True, [Lib].DefaultDBConnection.ConnectionString)
            RepositoryItemSearchLookUpEditPersons.DataSource = [Lib].PersonNames

            txtExpType.Text = Core.Access.CostKinds.GetCostKindFullTitle(CostEntityDivision.CostKindId, [Lib].DefaultDBConnection.ConnectionString)
            CalcEditCostValue.EditValue = CostEntityDivision.Amount
            txtCostDate.EditValue = CostEntityDivision.CostDate
            ' The due date picker starts on the cost date.
            PersianDatePickerDueDate.PersianText.Text = txtCostDate.Text
            MemoCostComment.EditValue = CostEntityDivision.Comment
            txtGroupUsage.EditValue = CostEntityDivision.GroupUsage
            ' Selector data is loaded before a saved dues kind is assigned to EditValue further
            ' down.
            DuesKindSelector1.LoadData()

            Dim groupList As List(Of Core.Access.Group) = Core.Access.Groups.GetGroups([Lib].DefaultDBConnection.ConnectionString, 0)
            For n As Integer = 0 To groupList.Count - 1
                Dim itemgr As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                itemgr.Description = groupList.Item(n).Name
                itemgr.Value = groupList.Item(n).Id
                RepositoryItemImageComboBoxGroups.Items.Add(itemgr)
            Next
            Dim s As String

            ' Rounding defaults to on when nothing is stored.
            s = [Lib].GetSetting(NameOf(My.Resources.DivisionRoundEnabled), NameOf(My.Resources.DivisionMethd_Value1))
            If s = NameOf(My.Resources.DivisionMethd_Value1) Then
                tsRoundValue.IsOn = True
            Else
                tsRoundValue.IsOn = False
            End If

            ' tsWithNoCharge is stored under the DivisionSMSEnabled key, defaults to on, and is
            ' passed straight to DevideOneCost.
            s = [Lib].GetSetting(NameOf(My.Resources.DivisionSMSEnabled), NameOf(My.Resources.DivisionMethd_Value1))
            If s = NameOf(My.Resources.DivisionMethd_Value1) Then
                tsWithNoCharge.IsOn = True
            Else
                tsWithNoCharge.IsOn = False
            End If

            ' The round step defaults to "1000" when nothing is stored.
            txtRoundAmount.Text = [Lib].GetSetting(NameOf(My.Resources.DivisionRoundValue), "1000")

            ' find an pre-set division method, if exists
            s = [Lib].GetSetting(My.Resources.SettingsName_DuesDivisionMethodIdFor & CostEntityDivision.CostKindId, NameOf(My.Resources.DefaultValueDynamic))
            ' A non-numeric stored value makes Convert.ToInt32 throw and jump to the catch, which
            ' skips the rest of Load, leaves doingAssign True, and skips the first DoCalc.
            If s <> NameOf(My.Resources.DefaultValueDynamic) Then
                DuesKindSelector1.EditValue = Convert.ToInt32(s)
            End If

            s = [Lib].GetSetting(My.Resources.SettingsName_DuesDivisionResidenceMethodIdFor & CostEntityDivision.CostKindId, NameOf(My.Resources.DefaultValueDynamic))
            If s <> NameOf(My.Resources.DefaultValueDynamic) Then
                ' With no saved value, index 1 is selected. The change handler fires, but
                ' doingAssign is still True, so it only updates the caption and layout.
                cmbDueFor.SelectedIndex = Convert.ToInt32(s)
            Else
                cmbDueFor.SelectedIndex = 1
            End If

            ' The default here is "0", not the DefaultValueDynamic name, so a missing setting
            ' still passes the test below and selects index 0.
            s = [Lib].GetSetting(My.Resources.SettingsName_DuesResidenceTypeFor & CostEntityDivision.CostKindId, "0")
            If s <> NameOf(My.Resources.DefaultValueDynamic) Then
                cmbResidenceType.SelectedIndex = Convert.ToInt32(s)
            End If

            ' The default is Value1, which selects index 1. An unrecognized value leaves the radio
            ' group as designed.
            s = [Lib].GetSetting(NameOf(My.Resources.DivisionTitleType), NameOf(My.Resources.DivisionTitleType_Value1))
            Select Case s
                Case NameOf(My.Resources.DivisionTitleType_Value0)
                    rdgrpDueAdditionalTitleHow.SelectedIndex = 0

                Case NameOf(My.Resources.DivisionTitleType_Value1)
                    rdgrpDueAdditionalTitleHow.SelectedIndex = 1

                Case NameOf(My.Resources.DivisionTitleType_Value2)
                    rdgrpDueAdditionalTitleHow.SelectedIndex = 2
            End Select

            ' Auto-pay defaults to off.
            s = [Lib].GetSetting(NameOf(My.Resources.OptAutopaySMSDividedCostDues_Name), NameOf(My.Resources.DivisionMethd_Value0))
            If s = NameOf(My.Resources.DivisionMethd_Value1) Then
                chkAutoPay.Checked = True
            Else
                chkAutoPay.Checked = False
            End If

            ' Only the Values1 name selects index 0 (full coverage). Any other value, including
            ' the Values2 name written by the condition handler, selects index 1.
            s = [Lib].GetSetting(NameOf(My.Resources.OptAutopayDividedCostDues_Condition_Name), NameOf(My.Resources.OptAutopayDividedCostDues_Condition_Values1))
            If s = NameOf(My.Resources.OptAutopayDividedCostDues_Condition_Values1) Then
                cmbAutoPayCondition.SelectedIndex = 0
            Else
                cmbAutoPayCondition.SelectedIndex = 1
            End If

            ' In this form the switch only stores its setting and shows or hides the notice label.
            s = [Lib].GetSetting(NameOf(My.Resources.OptSendSMSDividedCostDues_Name), NameOf(My.Resources.DivisionMethd_Value0))
            If s = NameOf(My.Resources.DivisionMethd_Value1) Then
                tsSendSMS.IsOn = True
            Else
                tsSendSMS.IsOn = False
            End If

            ' Re-enables the handlers, then builds the first table.
            doingAssign = False
            DoCalc()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.ErrorMessageFormat, My.Resources.operationNotSuccessful, ex.Message), My.Resources.ErrorMessageBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the division-method editor for this cost's kind and group, then recalculates whatever
    ''' the dialog result, since the method may have changed. Nothing happens when the cost kind id
    ''' is not positive.
    ''' </summary>
    Private Sub btnHowDevide_Click(sender As Object, e As EventArgs) Handles btnHowDevide.Click
        Dim explanationselectedid As Integer = CostEntityDivision.CostKindId
        If explanationselectedid > 0 Then
            Dim expl As New mngExpenseTypeDivisionMethod
            expl.selectedgroup = CostEntityDivision.GroupId
            expl.CostKindId = explanationselectedid
            Dim rslt2 As DialogResult = expl.ShowDialog
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
            expl.Dispose()
            DoCalc()
        End If

    End Sub
    ''' <summary>
    ''' Holds the last computed division. DoCalc replaces it; the save and the grid both read it.
    ''' </summary>
    Dim dtDues As DataTable
    ''' <summary>
    ''' Turns the residence-type choice into a period and a day count, and the due-for choice into a
    ''' PersonType. It then calls DevideOneCost, rounds each Amount and binds the result to the
    ''' grid.
    ''' </summary>
    Private Sub DoCalc()
        Dim wt As New DevExpress.Utils.WaitDialogForm(My.Resources.optHazinehDevideByParameter_CalcWait, My.Resources.WaitFormText)
        Dim tFromDate As String
        Dim tToDate As String
        Dim nnDays As Integer
        Try
            ' An index outside 0–2 leaves both dates empty and nnDays at 0.
            tFromDate = ""
            tToDate = ""
            ' Case 0 is today only, with one day. Case 1 is the cost's whole month: CostDate is
            ' cut as four year characters, then two month characters from position 5. A month of 7
            ' becomes "07", and with 30 days the range runs from "/07/01" to "/07/30". Case 2
            ' counts inclusively, so a finish 9 days after the start gives 10 days.
            Select Case cmbResidenceType.SelectedIndex
                Case 0
                    nnDays = 1
                    tFromDate = PersianTools.GetPersianDate(Now)
                    tToDate = tFromDate
                Case 1
                    Dim y As Integer = CInt(CostEntityDivision.CostDate.Substring(0, 4))
                    Dim m As Integer = CInt(CostEntityDivision.CostDate.Substring(5, 2))
                    Dim md As String = ""
                    If m.ToString.Length = 1 Then
                        md = "0" & m.ToString
                    Else
                        md = m.ToString
                    End If
                    nnDays = Functions.GetDaysNumberOfMonth(y, m)
                    tFromDate = y.ToString & "/" & md & "/01"
                    tToDate = y.ToString & "/" & md & "/" & CStr(nnDays)

                Case 2
                    tFromDate = CostEntityDivision.StartDate
                    tToDate = CostEntityDivision.FinishDate
                    nnDays = CInt(PersianTools.GetDaysNumberBetweenTwoDate(tFromDate, tToDate) + 1)
            End Select

            ' Index 0 uses FirstCreditor, 1 AllResidencePersons, and 2 PersonsUsesUnit. Any other
            ' index leaves dtDues unchanged.
            Select Case cmbDueFor.SelectedIndex
                Case 0
                    dtDues = Zenrerix.Core.Access.CostDivisionByParameter.DevideOneCost(CostId, tFromDate, tToDate, nnDays, Zenrerix.Core.PersonType.FirstCreditor, tsWithNoCharge.IsOn, [Lib].DefaultDBConnection.ConnectionString)

                Case 1
                    dtDues = Zenrerix.Core.Access.CostDivisionByParameter.DevideOneCost(CostId, tFromDate, tToDate, nnDays, Zenrerix.Core.PersonType.AllResidencePersons, tsWithNoCharge.IsOn, [Lib].DefaultDBConnection.ConnectionString)


                Case 2
                    dtDues = Zenrerix.Core.Access.CostDivisionByParameter.DevideOneCost(CostId, tFromDate, tToDate, nnDays, Zenrerix.Core.PersonType.PersonsUsesUnit, tsWithNoCharge.IsOn, [Lib].DefaultDBConnection.ConnectionString)


            End Select
            ' With rounding on, each amount becomes a multiple of the step through Math.Round,
            ' which rounds half to even: 123456 with step 1000 gives 123.456 → 123 → 123000, and
            ' 2500 gives 2.5 → 2 → 2000. With rounding off, Convert.ToInt64 drops the fraction,
            ' also rounding half to even.
            For i As Integer = 0 To dtDues.Rows.Count - 1
                If tsRoundValue.IsOn = True Then

                    dtDues.Rows(i).Item("Amount") = (Math.Round(Convert.ToDouble(dtDues.Rows(i).Item("Amount")) / Convert.ToDouble(txtRoundAmount.Text))) * Convert.ToDouble(txtRoundAmount.Text)
                Else
                    dtDues.Rows(i).Item("Amount") = Convert.ToInt64(dtDues.Rows(i).Item("Amount"))
                End If
            Next
            grdPortions.DataSource = dtDues
            GridViewPortions.BestFitColumns()
        Catch ex As Exception
            ' The wait dialog is hidden before the error message. Close further down runs on both
            ' the success and the failure path.
            wt.Hide()
            Dim rslt As DialogResult = XtraMessageBox.Show(String.Format(My.Resources.ErrorMessageFormat, My.Resources.operationNotSuccessful, ex.Message), My.Resources.ErrorMessageBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        wt.Close()
    End Sub

    ''' <summary>
    ''' Recalculates on a user change; during Load or a programmatic reset, doingAssign skips it.
    ''' </summary>
    Private Sub cmbResidenceType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbResidenceType.SelectedIndexChanged
        If Not doingAssign Then
            DoCalc()
        End If
    End Sub

    ''' <summary>
    ''' The deadline picker is usable only while checked, and the save reads it only then.
    ''' </summary>
    Private Sub chkSpecDeadline_CheckedChanged(sender As Object, e As EventArgs) Handles chkSpecDeadline.CheckedChanged
        lciSpecDeadlineDate.Enabled = chkSpecDeadline.Checked
    End Sub
    ''' <summary>
    ''' Stores the title mode on every change, including those made by Load. The custom-text field
    ''' is usable only for index 2.
    ''' </summary>
    Private Sub rdgrpDueAdditionalTitleHow_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdgrpDueAdditionalTitleHow.SelectedIndexChanged
        Select Case rdgrpDueAdditionalTitleHow.SelectedIndex
            Case 0
                Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.DivisionTitleType), NameOf(My.Resources.DivisionTitleType_Value0), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
                lciDueAdditionalTitleCustomText.Enabled = False
            Case 1
                Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.DivisionTitleType), NameOf(My.Resources.DivisionTitleType_Value1), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
                lciDueAdditionalTitleCustomText.Enabled = False
            Case 2
                Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.DivisionTitleType), NameOf(My.Resources.DivisionTitleType_Value2), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
                lciDueAdditionalTitleCustomText.Enabled = True
        End Select
        [Lib].CurrentSettings = Zenrerix.Core.Access.Settings.GetAllSettingValues([Lib].DefaultDBConnection.ConnectionString)
    End Sub

    ''' <summary>
    ''' Stores the switch and recalculates, because its value is passed to DevideOneCost.
    ''' </summary>
    Private Sub tsWithNoCharge_Toggled(sender As Object, e As EventArgs) Handles tsWithNoCharge.Toggled
        If Not doingAssign Then
            If tsWithNoCharge.IsOn = True Then
                Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.DivisionSMSEnabled), NameOf(My.Resources.DivisionMethd_Value1), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
            Else
                Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.DivisionSMSEnabled), NameOf(My.Resources.DivisionMethd_Value0), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
            End If
            [Lib].CurrentSettings = Zenrerix.Core.Access.Settings.GetAllSettingValues([Lib].DefaultDBConnection.ConnectionString)
            DoCalc()
        End If
    End Sub

    ''' <summary>
    ''' Stores the auto-pay choice without recalculating, since auto-pay only acts during the save.
    ''' The condition combo is enabled to match the checkbox.
    ''' </summary>
    Private Sub chkAutoPay_CheckedChanged(sender As Object, e As EventArgs) Handles chkAutoPay.CheckedChanged
        If Not doingAssign Then
            If chkAutoPay.Checked Then
                Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.OptAutopaySMSDividedCostDues_Name), NameOf(My.Resources.DivisionMethd_Value1), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
            Else
                Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.OptAutopaySMSDividedCostDues_Name), NameOf(My.Resources.DivisionMethd_Value0), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
            End If
            [Lib].CurrentSettings = Zenrerix.Core.Access.Settings.GetAllSettingValues([Lib].DefaultDBConnection.ConnectionString)

        End If

        lciAutoPayCondition.Enabled = chkAutoPay.Checked
    End Sub

    ''' <summary>
    ''' Index 0 is stored as the Values1 name and any other index as Values2. Load maps these back
    ''' to indices 0 and 1.
    ''' </summary>
    Private Sub cmbAutoPayCondition_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAutoPayCondition.SelectedIndexChanged
        If Not doingAssign Then
            If cmbAutoPayCondition.SelectedIndex = 0 Then
                Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.OptAutopayDividedCostDues_Condition_Name), NameOf(My.Resources.OptAutopayDividedCostDues_Condition_Values1), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
            Else
                Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.OptAutopayDividedCostDues_Condition_Name), NameOf(My.Resources.OptAutopayDividedCostDues_Condition_Values2), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
            End If
            [Lib].CurrentSettings = Zenrerix.Core.Access.Settings.GetAllSettingValues([Lib].DefaultDBConnection.ConnectionString)
        End If
    End Sub

    ''' <summary>
    ''' The notice label is shown or hidden to match the switch, even while Load assigns it.
    ''' </summary>
    Private Sub tsSendSMS_Toggled(sender As Object, e As EventArgs) Handles tsSendSMS.Toggled
        If Not doingAssign Then
            If tsSendSMS.IsOn = True Then
                Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.OptSendSMSDividedCostDues_Name), NameOf(My.Resources.DivisionMethd_Value1), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
            Else
                Zenrerix.Core.Access.Settings.SetSettingValue(NameOf(My.Resources.OptSendSMSDividedCostDues_Name), NameOf(My.Resources.DivisionMethd_Value0), Globals.CurrentUser, [Lib].DefaultDBConnection.ConnectionString)
            End If
            [Lib].CurrentSettings = Zenrerix.Core.Access.Settings.GetAllSettingValues([Lib].DefaultDBConnection.ConnectionString)
        End If
        If tsSendSMS.IsOn Then
            lblSMSWillBeSent.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lblSMSWillBeSent.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Stores the window state under the current user's registry key. CreateSubKey opens the key or
    ''' creates it. The value is either the maximize resource name or a width/height string built
    ''' from the format resource.
    ''' </summary>
    Private Sub optHazinehDevideByParameter_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        'Save Window Dimension
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Resources.RegKey_optHazinehDevideByParameter_Save)
            If WindowState = FormWindowState.Maximized Then
                key.SetValue("optHazinehDevideByParameter", NameOf(My.Resources.RegKey_optHazinehDevideByParameter_Save_Maximize))
            Else
                key.SetValue("optHazinehDevideByParameter", String.Format(My.Resources.RegKey_optHazinehDevideByParameter_Save_Width_Height_Format, Me.Width, Me.Height))
            End If
        End Using

    End Sub
End Class
