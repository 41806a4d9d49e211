' A dialog that applies part of a cost's remaining amount against one of a person's granted loans.
' The caller sets PersonId and CostId before showing it. On load it lists the person's loans and
' computes the cost remainder. Focusing a loan row suggests a paid amount capped by that
' remainder. The Tahator button sends the focused loan and amount to Access.GrantedLoans.Barter
' and closes with OK, while Close returns Cancel.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access
Imports Zenrerix.Core

Public Class optGrantedLoanTahatorWithCost
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Must be set before the form loads, because it picks the person and filters the loan list.
    ''' </summary>
    Public PersonId As Integer = 0
    ''' <summary>
    ''' Read both at load, for the remainder, and on submit, for the barter call.
    ''' </summary>
    Public CostId As Integer = 0

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub optCancelGrantedLoanTahator_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, Captions.fullname, 0, 0, 0, False, PersonType.Unknown, True, PersonType.Unknown, True, False)
            Me.PersonSelector1.EditValue = Me.PersonId
            Dim dtTemp As DataTable = Access.GrantedLoans.List(True, G.ConnectionString, Me.PersonId)
            ' With no loans the method exits early, leaving the grid unbound and the remainder
            ' empty, so the Tahator button finds no focused row and does nothing.
            If dtTemp.Rows.Count = 0 Then
                XtraMessageBox.Show(Messages.noOpenGrantedLoan, cap_Warning, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Dim oCost As DALAccess.EntityClasses.CostEntity = Zenrerix.Core.Access.CostsAndPayments.GetCostEntity(Me.CostId, G.ConnectionString)
            ' Remainder is Amount minus MoneyT, for example 1000 - 400 = 600. It is set before the
            ' grid is bound, so the focus handler can compare against it.
            Me.CalcEditRemain.EditValue = oCost.Amount - oCost.MoneyT
            Me.grdGrantedLoans.DataSource = dtTemp
            Me.grdviewGrantedLoans.BestFitColumns()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(Captions.lblError, cap_Error, ex.Message), cap_General, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnTahator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTahator.Click
        Try
            ' A handle of -1 means no row is focused; the click is then ignored and the dialog
            ' stays open.
            If Me.grdviewGrantedLoans.FocusedRowHandle > -1 Then
                Access.GrantedLoans.Barter(CInt(Me.grdviewGrantedLoans.GetFocusedRowCellValue("Id")), Me.CostId, CDbl(Me.CalcEditPaidAmount.EditValue), Me.PersianDatePickerDate.PersianText.Text, Me.MemoExEdit.Text, A.k.UserId, G.ConnectionString)
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            ' Known failures are recognised by exact message text and replaced with specific
            ' warnings. Any other error is shown in the generic format.
            If ex.Message = Messages.ErrorInVoghoo Then
                XtraMessageBox.Show(Messages.LabelLoanAmountNotBiggerThanVoghooKharjDaryafti, cap_Warning, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            ElseIf ex.Message = Messages.operatoins_CheckOustandingTahator Then
                XtraMessageBox.Show(Messages.LabelLoanAmounIsGreater, cap_Warning, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                XtraMessageBox.Show(String.Format(Captions.lblError, cap_Error, ex.Message), cap_General, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try
    End Sub

    Private Sub grdviewGrantedLoans_FocusedRowObjectChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles grdviewGrantedLoans.FocusedRowObjectChanged
        Try
            If e.FocusedRowHandle > -1 Then
                ' The loan's outstanding part is DebtRemain minus RefundedAmount.
                Dim loanRemain As Double = grdviewGrantedLoans.GetFocusedRowCellValue("DebtRemain") - grdviewGrantedLoans.GetFocusedRowCellValue("RefundedAmount")
                ' The suggestion is the smaller of the two amounts. A loan remainder of 500
                ' against a cost remainder of 600 gives 500, while 800 against 600 gives 600.
                If loanRemain <= Me.CalcEditRemain.EditValue Then
                    Me.CalcEditPaidAmount.EditValue = loanRemain
                Else
                    Me.CalcEditPaidAmount.EditValue = Me.CalcEditRemain.EditValue
                End If

            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(Captions.lblError, cap_Error, ex.Message), cap_General, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
