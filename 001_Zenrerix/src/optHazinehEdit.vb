Imports DevExpress.XtraEditors
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.EntityClasses

''' <summary>
''' Edits a recorded cost, chosen by CostId before the form loads: its kind, group, amount, dates,
''' usage, subscription, contractor and comment. Its payments are edited on their own. Closes with
''' Yes once saved.
''' </summary>
Public Class optHazinehEdit

    ''' <summary>
    ''' Load reads CostId once, so the caller must set it before showing the form. The -1 default is
    ''' passed to GetCostEntity unchanged.
    ''' </summary>
    Public CostId As Integer = -1
    ''' <summary>
    ''' Load fills this entity and save writes back into it. Fields the form does not show, such as
    ''' MoneyT, keep their loaded values and go out in the same update.
    ''' </summary>
    Dim CostEntityToEdit As CostEntity

    Private Sub optHazinehEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The three selectors are filled before any EditValue is assigned below, so each
            ' stored id can match a loaded item.
            CostKindSelector1.LoadData(ExpenseType.All)
            GroupSelector1.LoadData(False, False, 0, False)
            ContractorSelector1.LoadData()
            CostEntityToEdit = CostsAndPayments.GetCostEntity(CostId, A.l.Connection.ConnectionString)
            ' A null kind shows as 0, which save refuses as no kind chosen, so the user must pick
            ' one before saving.
            CostKindSelector1.EditValue = CostEntityToEdit.CostKindId.GetValueOrDefault()
            GroupSelector1.EditValue = CostEntityToEdit.GroupId
            CalcEditCostValue.EditValue = CostEntityToEdit.Amount
            PersianDatePickerCostDate.PersianText.Text = CostEntityToEdit.CostDate
            PersianDatePickerCostStartPeriod.PersianText.Text = CostEntityToEdit.StartDate
            PersianDatePickerCostEndPeriod.PersianText.Text = CostEntityToEdit.FinishDate
            txtGroupUsage.Text = CostEntityToEdit.GroupUsage
            CalcEditSubscription.EditValue = CostEntityToEdit.Subscription
            ContractorSelector1.EditValue = CostEntityToEdit.Contractor.GetValueOrDefault()
            MemoExEditExpenseComment.Text = CostEntityToEdit.Comment
        Catch ex As Exception
            ' On a load error the form stays open with whatever fields were filled before the
            ' failure.
            XtraMessageBox.Show(String.Format(My.Resources.ErrorMessageFormat, My.Resources.operationNotSuccessful, ex.Message), My.Resources.ErrorMessageBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' These checks run before the Try, so a refused save leaves the entity untouched.
        If CostKindSelector1.EditValue = 0 Then
            XtraMessageBox.Show("نوع هزینه را انتخاب کنید", "توجه", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' Only the cost date is required. Start and finish dates may stay empty and are saved as
        ' entered.
        If PersianDatePickerCostDate.PersianText.Text = "" Then
            XtraMessageBox.Show("تاریخ هزینه را وارد کنید", "توجه", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        Try
            With CostEntityToEdit
                .CostKindId = CostKindSelector1.EditValue
                .GroupId = GroupSelector1.EditValue
                .Amount = CDbl(CalcEditCostValue.EditValue)
                .CostDate = PersianDatePickerCostDate.PersianText.Text
                .StartDate = PersianDatePickerCostStartPeriod.PersianText.Text
                .FinishDate = PersianDatePickerCostEndPeriod.PersianText.Text
                .GroupUsage = txtGroupUsage.Text
                .Subscription = CDbl(CalcEditSubscription.EditValue)
                .Contractor = Ledger.Id(ContractorSelector1.EditValue)
                .Comment = MemoExEditExpenseComment.Text
                ' The cost stays paid only while its payments cover the new amount.
                .Paid = .MoneyT.GetValueOrDefault() > 0 AndAlso .MoneyT.GetValueOrDefault() >= .Amount.GetValueOrDefault()
                ' With payments of 800, raising the amount to 1000 makes Paid False, while 800 or
                ' less keeps it True.
                .UpdateDate = PersianTools.GetPersianDate(Now)
            End With
            ' The single entity goes through the batch call as a one-item list, tagged with the
            ' current user id.
            CostsAndPayments.BatchUpdate(New ArrayList From {CostEntityToEdit}, A.k.UserId, A.l.Connection.ConnectionString)
            ' Setting DialogResult closes the dialog. After a failed save it stays open so the
            ' user can retry.
            DialogResult = DialogResult.Yes
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.ErrorMessageFormat, My.Resources.operationNotSuccessful, ex.Message), My.Resources.ErrorMessageBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
