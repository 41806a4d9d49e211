' Settles part of a cost from one of a person's prepayments. The caller sets PersonId and CostId
' before showing the form. On load it lists that person's prepayments and the cost's unpaid
' balance. Focusing a row proposes an amount, and Pay records it and closes with OK.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.EntityClasses

Public Class optPrePaymentPayWithCost
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Read on load for the selector and the prepayment query, so it must be set before the form is
    ''' shown.
    ''' </summary>
    Public PersonId As Integer = 0
    ''' <summary>
    ''' Read on load for the cost balance and again by the pay button.
    ''' </summary>
    Public CostId As Integer = 0

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub optPrePaymentPayWithCost_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, "پرداخت با انتساب قبض", 0, 0, 0, False, Core.PersonType.Unknown, True, Core.PersonType.Unknown, True, False)
            PersonSelector1.EditValue = PersonId
            Dim dt = Core.Access.PrePayments.List(True, DataConnection.ConnectionString, PersonId)
            ' With no prepayments the method returns before the grid is bound, so no row can be
            ' chosen.
            If dt.Rows.Count = 0 Then
                XtraMessageBox.Show("این فرد پس پرداختی در سیستم ثبت نکرده است", "عدم موجودی در سیستم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Dim cost = Core.Access.CostsAndPayments.GetCostEntity(CostId, DataConnection.ConnectionString)
            ' Unpaid balance of the cost: Amount 500 with MoneyT 200 gives 300.
            CalcEditRemain.EditValue = cost.Amount - cost.MoneyT
            grdPrePayments.DataSource = dt
            grdviewPrePayments.BestFitColumns()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.msgSomethingHappendDuringDoing, My.Resources.msgDoingPls, ex.Message), My.Resources.msgOperationFailed, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub grdviewPrePayments_FocusedRowObjectChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles grdviewPrePayments.FocusedRowObjectChanged
        Try
            ' Negative handles are not data rows, so nothing is proposed.
            If e.FocusedRowHandle > -1 Then
                Dim remain As Double = grdviewPrePayments.GetFocusedRowCellValue("Amount") - grdviewPrePayments.GetFocusedRowCellValue("RefundedAmount")
                ' Proposes the smaller of the prepayment's unused part and the cost's balance:
                ' 1000 with 400 refunded leaves 600, giving 300 against a balance of 300, or 600
                ' against 800.
                If remain <= CalcEditRemain.EditValue Then
                    CalcEditPaidAmount.EditValue = remain
                Else
                    CalcEditPaidAmount.EditValue = CalcEditRemain.EditValue
                End If
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.msgSomethingHappendDuringDoing, My.Resources.msgDoingPls, ex.Message), My.Resources.msgOperationFailed, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnPay_Click(sender As System.Object, e As System.EventArgs) Handles btnPay.Click
        Try
            If grdviewPrePayments.FocusedRowHandle > -1 Then
                ' The amount is whatever the box holds, possibly edited by the user. The dialog
                ' closes with OK only when this call does not throw.
                Core.Access.PrePayments.Pay(grdviewPrePayments.GetFocusedRowCellValue("Id"), CostId, CalcEditPaidAmount.EditValue, PersianDatePickerDate.PersianText.Text, MemoExEdit.Text, A.k.UserId, DataConnection.ConnectionString)
                DialogResult = Windows.Forms.DialogResult.OK
                Close()
            End If
        Catch ex As Exception
            ' Only an exact match with these resource texts gets a specific warning, and every
            ' other error gets the generic message.
            If ex.Message = My.Resources.msgSelectedPrePaymnetHasNoneRemainAmount Then
                XtraMessageBox.Show(My.Resources.msgSelectdePrePaymentHasNoRemainAmount, "عدم موجودی در سیستم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            ElseIf ex.Message = My.Resources.msgCostRemainAmountIsZero Then
                XtraMessageBox.Show(My.Resources.msgCostIsFullyPayed, "عدم موجودی در سیستم", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                XtraMessageBox.Show(String.Format(My.Resources.msgSomethingHappendDuringDoing, My.Resources.msgDoingPls, ex.Message), My.Resources.msgOperationFailed, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try
    End Sub
End Class
