' Handles the save, print, close and calculation-mode buttons of a form that turns a cost's
' per-unit amounts into dues. Saving reads the amounts already placed in the first table of
' DataSet1 and builds one due per unit with a positive amount. It inserts them in one call, marks
' the cost as divided, stores the chosen options as settings and, if asked, pays the new dues from
' each person's unlocked credit. CostId and GettedCost are shared with the rest of the partial
' class and must be set before saving. Printing previews GridControl1 with a title built from the
' group selector and the expense type text.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.Core.PersianTools


Partial Public Class optHazinehDevideByUsage
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' The guards run in order: the stored due count, then a chosen due kind, then a Yes on the
    ''' confirmation. Any other answer, including No, Cancel or closing the box, leaves nothing
    ''' written.
    ''' </summary>
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        ' The count covers all dues in the database, not only this cost's, so once 50 or more
        ' exist no dues are generated here.
        If Access.Dues.GetCount(LoginVariables.DBSettings.ConnectionString) >= 50 Then
            Dim ResultMessage As DialogResult = XtraMessageBox.Show(Language.Dues.LimitDemoCountFullFilled, Language.Dues.FormTitle, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information, Windows.Forms.MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' A due kind value below 1 means nothing was picked in DuesKindSelector1.
        If DuesKindSelector1.EditValue < 1 Then
            Dim ResultMessage As DialogResult = XtraMessageBox.Show(Language.CostsAndPayments.NeedSelectCostKind, Language.MessageBoxes.InfoTitle, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, Windows.Forms.MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        Dim ResultMessageb As DialogResult = XtraMessageBox.Show(Language.CostsAndPayments.WantGenerateDues, Language.CostsAndPayments.FormTitle, Windows.Forms.MessageBoxButtons.YesNoCancel, Windows.Forms.MessageBoxIcon.Question, Windows.Forms.MessageBoxDefaultButton.Button2)
        If ResultMessageb <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        Try
            Dim DataRow As DataRow
            Dim GeneratedDues As New List(Of Access.Due)
            Dim ResidentPersonUnitId As Integer = -1
            ' Usage rows for the cost's group are fetched once, before the loop, and are filtered
            ' per unit in title cases 1 and 2 below.
            Dim DataTableGet1 As DataTable = ExpenseUnitUsageHistory.GetCounterValueAndUsageOfUnits(CostId, GettedCost.GroupId, LoginVariables.DBSettings.ConnectionString)
            Dim DataTableGet As DataTable
            For i As Integer = 0 To DataSet1.Tables(0).Rows.Count - 1
                DataRow = DataSet1.Tables(0).Rows(i)
                ' Units whose Amount is zero or negative get no due; for example, amounts 120000,
                ' 0 and 45000 yield two dues.
                If Convert.ToInt64(DataRow("Amount")) > 0 Then
                    ' Each due starts unpaid, with PaidAmount 0, and not shared, and it carries
                    ' the cost and group ids so it stays linked to this cost.
                    Dim OneDue As New Due With {.UnitIDNew = DataRow("ID"), .Amount = Convert.ToInt64(DataRow("Amount")), .DuesDate = PersianDatePickerDueDate.PersianText.Text, .PaidAmount = 0, .Paid = False, .Shared = False, .GroupId = GettedCost.GroupId, .CostId = CostId}
                    OneDue.DuesKindId = DuesKindSelector1.EditValue
                    ' The radio index picks the extra title: 0 uses the unit name, 1 the counter
                    ' difference, and 2 both.
                    Select Case rdgrpOtherExpenseKindHow.SelectedIndex
                        Case 0
                            OneDue.AdditionalTitle = String.Format(Language.CostsAndPayments.AdditionalTitleWithUnitNumber, DataRow("UnitName"))
                        Case 1
                            ' Setting RowFilter on the shared DefaultView and copying it with
                            ' ToTable leaves only this unit's usage rows. Rows(0) needs at least
                            ' one; otherwise the exception goes to the Catch below before any due
                            ' has been inserted, since insertion happens after the loop.
                            DataTableGet1.DefaultView.RowFilter = String.Format("[UnitID] = {0}", DataRow("ID"))
                            DataTableGet = DataTableGet1.DefaultView.ToTable
                            OneDue.AdditionalTitle = String.Format(Language.CostsAndPayments.AdditionalTitleWithConsumeCounter, DataTableGet.Rows(0)("CounterDifference"))
                        Case 2
                            DataTableGet1.DefaultView.RowFilter = String.Format("[UnitID] = {0}", DataRow("ID"))
                            DataTableGet = DataTableGet1.DefaultView.ToTable
                            OneDue.AdditionalTitle = String.Format(Language.CostsAndPayments.AdditionalTitleWithConsumeCounterAndUnitNumber, DataTableGet.Rows(0)("CounterDifference"), DataRow("UnitName"))
                    End Select
                    ' Index 0 bills the unit's owner and index 1 its resident. The lookup yields a
                    ' person-unit id, and only values above -1 are attached to the due.
                    Select Case cmbDueFor.SelectedIndex
                        Case 0
                            ResidentPersonUnitId = PersonUnit.GetOwner(DataRow("ID"), LoginVariables.DBSettings.ConnectionString)
                        Case 1
                            ResidentPersonUnitId = PersonUnit.GetResident(DataRow("ID"), LoginVariables.DBSettings.ConnectionString)
                    End Select
                    If ResidentPersonUnitId > -1 Then
                        OneDue.PersonUnitId = ResidentPersonUnitId
                        ' The person id is derived from the person-unit id so that auto-pay can
                        ' later load that person and their credit.
                        OneDue.PersonId = PersonUnit.GetPersonID(ResidentPersonUnitId, LoginVariables.DBSettings.ConnectionString)
                    End If
                    ' Without the checkbox, the due's PaymentDeadline is left unset.
                    If chkSpecDeadline.Checked Then
                        OneDue.PaymentDeadline = PersianDatePickerSpecDeadline.PersianText.Text
                    End If
                    GeneratedDues.Add(OneDue)
                End If
            Next

            ' All dues go to the database in one call. The returned list, not GeneratedDues,
            ' drives everything after this, and its Id values are the ones auto-pay uses.
            Dim MesgGeneratedDues As List(Of Access.Due) = Dues.InsertMultiDueEntity(GeneratedDues, LoginVariables.loggedOnPerson, LoginVariables.DBSettings.ConnectionString)

            ' An empty result counts as failure: the cost is not marked, no settings are saved,
            ' and the user is told nothing was generated.
            If MesgGeneratedDues.Count > 0 Then
                CostsAndPayments.SetDevided(CostId, False, Language.Dues.GeneratedByCost, LoginVariables.loggedOnPerson, LoginVariables.DBSettings.ConnectionString)
                ' The setting key joins a language string with the cost kind id, so each cost kind
                ' remembers its own due kind.
                Settings.SetSettingValue(Language.CostsAndPayments.DueKindOfExpenseKind & GettedCost.CostKindId, DuesKindSelector1.EditValue, LoginVariables.loggedOnPerson, LoginVariables.DBSettings.ConnectionString)
                ' The divide mode and coefficient are always remembered; the round amount is saved
                ' only while rounding is switched on.
                Settings.SetSettingValue(Language.Settings.Info_CostRecentDevideHow, rdgrpCalcCostType.SelectedIndex, LoginVariables.loggedOnPerson, LoginVariables.DBSettings.ConnectionString)
                Settings.SetSettingValue(Language.Settings.Info_CostRecentDevideCof, txtCoeff.Text, LoginVariables.loggedOnPerson, LoginVariables.DBSettings.ConnectionString)
                If tsRoundValue.IsOn Then
                    Settings.SetSettingValue(Language.Settings.Info_CostRecentDevideRoundValue, txtRoundAmount.Text, LoginVariables.loggedOnPerson, LoginVariables.DBSettings.ConnectionString)
                End If
                '------------------ autopay dues 
                A.l.LastReadSettings = Settings.GetAllSettingValues(LoginVariables.DBSettings.ConnectionString)
                If chkAutoPay.Checked Then
                    Dim OneDueOfPerson As Access.Due
                    Dim AutoPayCounter As Integer = 0
                    For i As Integer = 0 To MesgGeneratedDues.Count - 1
                        OneDueOfPerson = MesgGeneratedDues(i)
                        Dim OnePerson As Access.Person = Persons.GetPerson(OneDueOfPerson.PersonId, LoginVariables.DBSettings.ConnectionString)
                        ' Credit locked for cost generation is not spendable. For example, a
                        ' credit of 300000 with 100000 locked leaves 200000, and a lock larger
                        ' than the credit is clamped to 0 on the next lines.
                        Dim LockedCreditValue As Double = CreditLockUnlock.GetLockedCreditAmountOf(OnePerson.Id, -1, CreditLockType.CostGeneration, LoginVariables.DBSettings.ConnectionString, "")
                        Dim UnlockedCredit As Double = OnePerson.Credit - LockedCreditValue
                        If UnlockedCredit < 0 Then UnlockedCredit = 0
                        ' Condition 0 pays only when unlocked credit covers the whole due;
                        ' condition 1 pays whenever any credit is left. With 200000 unlocked and a
                        ' due of 250000, condition 0 skips the due, while condition 1 pays 200000
                        ' of it.
                        If (cmbAutoPayCondition.SelectedIndex = 0 And UnlockedCredit >= OneDueOfPerson.Amount) Or (cmbAutoPayCondition.SelectedIndex = 1 And UnlockedCredit > 0) Then
                            Dim AdditionalDuesOfPerson As New List(Of Access.Due)
                            Dim AddDuesOfPersonEntity As New Access.Due
                            AddDuesOfPersonEntity.Id = OneDueOfPerson.Id
                            AddDuesOfPersonEntity.A_DuesType = BaseDuesType.Due
                            ' The paid part is the smaller of the due amount and the unlocked
                            ' credit, so the credit is never drawn past what is free.
                            AddDuesOfPersonEntity.PaidAmount = Math.Min(Convert.ToDouble(OneDueOfPerson.Amount), UnlockedCredit)
                            AdditionalDuesOfPerson.Add(AddDuesOfPersonEntity)
                            Dim OnePayment As New Access.Payments
                            ' The payment's own Amount is 0, so the settlement comes from credit
                            ' through the attached due entry, which holds only the due's Id, type
                            ' and paid part.
                            OnePayment.Amount = 0
                            OnePayment.Comments = Language.Dues.PaymentByCreditOnGeneratingDues
                            OnePayment.Date = GetPersianDate(Now)
                            OnePayment.PersonID = OnePerson.Id
                            OnePayment.AllDues = AdditionalDuesOfPerson
                            Dim NewPaymentId As String = OnePayment.Pay(LoginVariables.loggedOnPerson, LoginVariables.DBSettings.ConnectionString)
                            ' After paying, the person's dues for the same person-unit are summed
                            ' by remaining amount, and that sum is stored on the new payment as
                            ' what was still owed after it.
                            Dim AllPersonDues As List(Of Access.Due) = Access.Dues.GetPersonDues(OnePayment.PersonID, LoginVariables.DBSettings.ConnectionString, OneDueOfPerson.PersonUnitId, False, False, False, False, True)
                            Dim RemainingAmount As Double = 0
                            For j As Integer = 0 To AllPersonDues.Count - 1
                                RemainingAmount += AllPersonDues(j).A_RemainingAmount
                            Next
                            OnePayment.SetRemainingDuesAmountOfPayment(NewPaymentId, RemainingAmount, LoginVariables.loggedOnPerson, LoginVariables.DBSettings.ConnectionString)
                            AutoPayCounter += 1
                        End If
                    Next
                    ' The message text depends on the auto-pay condition; the count of paid dues
                    ' and the cmbDueFor text fill its placeholders.
                    If AutoPayCounter > 0 Then
                        If cmbAutoPayCondition.SelectedIndex = 0 Then
                            Dim mMsg As DialogResult = XtraMessageBox.Show(String.Format(Language.CostsAndPayments.CostOperation.AutoPayByCreditWithAllCredit, AutoPayCounter, cmbDueFor.Text), Language.MessageBoxes.InfoTitle, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information, Windows.Forms.MessageBoxDefaultButton.Button1)
                        Else
                            XtraMessageBox.Show(String.Format(Language.CostsAndPayments.CostOperation.AutoPayByCreditWithPartialCredit, AutoPayCounter, cmbDueFor.Text), Language.MessageBoxes.InfoTitle, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information, Windows.Forms.MessageBoxDefaultButton.Button1)
                        End If
                    End If
                End If
                '------------------
                FlyoutPanel1.ShowPopup()
            Else
                Dim ResultMessage As DialogResult = XtraMessageBox.Show(Language.CostsAndPayments.NoDueGeneratedByCost, Language.MessageBoxes.InfoTitle, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, Windows.Forms.MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        Catch ex As Exception
            ' The message shows ex.Message, and nothing here undoes inserts or payments made
            ' before the exception.
            Dim ResultMessage As DialogResult = XtraMessageBox.Show(String.Format(Language.MessageBoxes.ExceptionTextFormat,Language.MessageBoxes.ExceptionText, ex.Message), Language.MessageBoxes.ErrorTitle, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        ' A group value above 1 adds the selected group's name to the report title; otherwise only
        ' the expense type text is used.
        If GroupSelector1.EditValue > 1 Then
            A.l.ShowPrintPreview(GridControl1, String.Format(Language.CostsAndPayments.CostOperation.ReportTitleDividableByUsagePerGroup, GroupSelector1.GetSelectedGroupName, txtExpType.Text), 100, False)
        Else
            A.l.ShowPrintPreview(GridControl1, String.Format(Language.CostsAndPayments.CostOperation.ReportTitleDividableByUsage, txtExpType.Text), 100, False)
        End If
    End Sub


    ''' <summary>
    ''' Modes 0 and 1 enable the coefficient field and disable the price range, and mode 2 does the
    ''' reverse. Any other index leaves both as they were.
    ''' </summary>
    Private Sub rdgrpCalcCostType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rdgrpCalcCostType.SelectedIndexChanged
        Select Case rdgrpCalcCostType.SelectedIndex
            Case 0
                lciCoeff.Enabled = True
                lciCostPriceRange.Enabled = False
            Case 1
                lciCoeff.Enabled = True
                lciCostPriceRange.Enabled = False
            Case 2
                lciCostPriceRange.Enabled = True
                lciCoeff.Enabled = False
        End Select
    End Sub

End Class
