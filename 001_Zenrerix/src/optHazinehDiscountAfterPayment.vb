' A dialog for entering a discount on a cost after payment. On load it reads the cost selected by
' CostId and fills the form, locking most fields for systematic cost kinds. Saving checks the
' discount against the unpaid remainder, asks for confirmation, and calls SetDiscount. If dues
' were affected and the paid box is ticked, it opens a receipt dialog for them. The IsSaved flag
' makes FormClosing return DialogResult.Yes only after a successful save, so callers must set
' CostId before showing the form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider

Public Class optHazinehDiscountAfterPayment
    Public CostId As Integer = -1
    Private IsSaved As Boolean = False
    Private preCostValue As Double = 0.0

    ''' <summary>
    ''' Cancels any edit whose value exceeds Double.MaxValue; Nothing or empty values pass through
    ''' unchecked.
    ''' </summary>
    Private Sub CalcEditCostValue_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles CalcEditCostValue.EditValueChanging
        If Not IsNothing(e.NewValue) Then
            If e.NewValue.ToString <> "" Then
                If e.NewValue > Double.MaxValue Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As System.EventArgs) Handles btnSave.Click
        If DxValidationProvider1.Validate Then
            ' Rejects a discount below the unpaid remainder. For example, with cost 1000 and paid
            ' 600 the remainder is 400, so 300 is refused and 500 is allowed.
            If CalcEditDiscountAmount.EditValue < CalcEditCostValue.EditValue - CalcEditPaid.EditValue Then
                XtraMessageBox.Show("كاهش مورد نظر نمي تواند از سرجمع هزينه كمتر باشد", "ثبت كاهش مبلغ بعد از پرداخت", MessageBoxButtons.OK,
                                             MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Try

                ' The default button is Cancel, and only Yes continues; No or Cancel leave the
                ' form open with nothing saved.
                Dim k As DialogResult = XtraMessageBox.Show("آيا از ثبت تغيير در مبلغ پرداختي اطمينان داريد؟", "ثبت تغيير در مبلغ پرداختي", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                If k = DialogResult.Yes Then

                    Dim AffectedDuesIDs = Zenrerix.Core.Access.CostsAndPayments.SetDiscount(Me.CostId, CalcEditDiscountAmount.EditValue, A.k.UserId, SplashSupport.AppContext.Database.ConnectionString)
                    ' When SetDiscount returns no affected dues, IsSaved stays false and the form
                    ' stays open.
                    If AffectedDuesIDs.Count > 0 Then
                        If chkDuesIsPaid.Checked = True Then
                            ' Opens the receipt dialog modally with the contractor and the
                            ' affected dues preselected, so payment is recorded before this form
                            ' closes.
                            Dim opt As New optDaryafteVajh
                            opt.preselectedPersonID = ContractorSelector1.EditValue
                            opt.preSelectedDuesIDs = AffectedDuesIDs
                            opt.ShowDialog()

                        End If

                        IsSaved = True
                        Me.Close()
                    End If

                End If
            Catch ex As Exception
                XtraMessageBox.Show(String.Format("عمليات با خطا مواجه شد." & vbNewLine & "{0}", ex.Message), "ناموفق", MessageBoxButtons.OK,
                                             MessageBoxIcon.Error,
                                            MessageBoxDefaultButton.Button1)
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Only a saved discount sets DialogResult to Yes; any other close keeps the form's existing
    ''' result.
    ''' </summary>
    Private Sub optHazinehDiscountAfterPayment_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If IsSaved Then
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        End If
    End Sub
    ''' <summary>
    ''' Relies on CostId being set before the form loads. With the default of -1, any failure in the
    ''' lookup is reported by the catch block below.
    ''' </summary>
    Private Sub optHazinehDiscountAfterPayment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            GroupSelector1.LoadData(False, False, 0, False)
            ContractorSelector1.LoadData()
            Dim TheCost As Zenrerix.DALAccess.EntityClasses.CostEntity = Zenrerix.Core.Access.CostsAndPayments.GetCostEntity(CostId, SplashSupport.AppContext.Database.ConnectionString)
            ' Reading CostKindId.Value throws when the cost has no kind, and that error ends up in
            ' the catch block.
            Dim TheCostKind = Zenrerix.Core.Access.CostKinds.GetCostKind(TheCost.CostKindId.Value, SplashSupport.AppContext.Database.ConnectionString)
            ' For systematic kinds the kind, date, group, value and contractor are locked, and
            ' only system expense kinds are listed.
            If TheCostKind.IsSystematic Then
                CostKindSelector1.ReadOnly = True
                PersianDatePickerCostDate.Enabled = False
                GroupSelector1.ReadOnly = True
                CalcEditCostValue.Enabled = False
                ContractorSelector1.Enabled = False
                CostKindSelector1.LoadData(Zenrerix.Core.ExpenseType.System)
            Else
                CostKindSelector1.LoadData(Zenrerix.Core.ExpenseType.User)
            End If

            preCostValue = TheCost.Amount
            CostKindSelector1.EditValue = TheCost.CostKindId.Value
            PersianDatePickerCostDate.PersianText.Text = TheCost.CostDate
            GroupSelector1.EditValue = TheCost.GroupId
            MemoExEditExpenseComment.Text = TheCost.Comment
            CalcEditCostValue.EditValue = TheCost.Amount
            CalcEditPaid.EditValue = TheCost.MoneyT
            If Not IsNothing(TheCost.Contractor) Then
                ContractorSelector1.EditValue = TheCost.Contractor.Value
            End If
            ' For a divided cost, the date layout item is disabled.
            If TheCost.Divided Then
                lciCostDate.Enabled = False
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("عمليات با خطا مواجه شد." & vbNewLine & "{0}", ex.Message), "ناموفق", MessageBoxButtons.OK,
                               MessageBoxIcon.Error,
                              MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
