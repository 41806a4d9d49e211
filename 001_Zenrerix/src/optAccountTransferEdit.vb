' Dialog for editing an existing account transfer identified by ACCTID. On load it fills both
' account pickers from the same account list, reads the transfer, and fills the amount, date, pay
' method, reference number and the comments of its linked cost and due records. The edit button
' sends the form values and the stored cost and due ids back through AccountTransfer.Edit. Load
' must succeed before saving, because the save depends on _Entity.
Imports DevExpress.XtraEditors

Public Class optAccountTransferEdit
    ''' <summary>
    ''' The caller must set this before showing the form. Load queries the transfer with this value
    ''' as-is.
    ''' </summary>
    Public ACCTID As Integer = -1
    ''' <summary>
    ''' Set in Load and read by btnEdit_Click for the linked cost and due ids; Nothing after a
    ''' failed load.
    ''' </summary>
    Dim _Entity As Zenrerix.DALAccess.EntityClasses.AccountTransferEntity

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            ' CostId and DuesId come from the loaded entity, not the form, so the linked records
            ' keep their ids. If _Entity is Nothing or an id is empty, the exception lands in the
            ' Catch and the dialog stays open.
            Zenrerix.Core.Access.AccountTransfer.Edit(ACCTID, CalcEditMoney.Value, _
                                                      cmbSrcAccount.EditValue, _
                                                      cmbTargetAccount.EditValue, _
                                                      PersianDatePickerTransferDate.PersianText.Text,
                                                      _Entity.CostId.Value,
                                                      MemoExEditSrc.Text,
                                                      _Entity.DuesId.Value,
                                                      MemoExEditTarget.Text,
                                                      rdrgrpPayKind.EditValue, txtRefNo.Text, CurrentUserId, My.Settings.ConnectionString)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.ErrorMessageHelperText, My.Resources.SotoonSaveInformha, ex.Message),
                                                                    My.Resources.WinformsCaptionError, _
                                 Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub optAccountTransferEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.cmbSrcAccount.Properties.Items.Clear()
            Me.cmbTargetAccount.Properties.Items.Clear()
            Dim accounts As List(Of Zenrerix.Core.Access.Account) = Zenrerix.Core.Access.Accounts.GetAccounts(My.Settings.ConnectionString, False)
            For i As Integer = 0 To accounts.Count - 1 Step 1
                Dim accountItem As New DevExpress.XtraEditors.Controls.ImageComboBoxItem()
                accountItem.Description = accounts(i).Name
                accountItem.Value = accounts(i).Id
                ' The same item object is added to both combos, so source and target offer
                ' identical choices.
                Me.cmbSrcAccount.Properties.Items.Add(accountItem)
                Me.cmbTargetAccount.Properties.Items.Add(accountItem)
            Next
            _Entity = Zenrerix.Core.Access.AccountTransfer.Get(ACCTID, My.Settings.ConnectionString)
            Me.PersianDatePickerTransferDate.PersianText.Text = _Entity.TransferDate
            Me.CalcEditMoney.EditValue = _Entity.Amount
            Me.cmbSrcAccount.EditValue = _Entity.SourceAccountId
            Me.cmbTargetAccount.EditValue = _Entity.TargetAccountId
            Dim CostEntity As Zenrerix.DALAccess.EntityClasses.CostEntity = Zenrerix.Core.Access.CostsAndPayments.GetCostEntity(_Entity.CostId.Value, My.Settings.ConnectionString)
            Dim dt_pay_cost As DataTable = Zenrerix.Core.Access.CostsAndPayments.GetExpensePaymentHistory(_Entity.CostId.Value, My.Settings.ConnectionString)
            ' Only the first payment-history row is used. An empty table throws here, sending Load
            ' to its Catch.
            Me.rdrgrpPayKind.EditValue = CType([Enum].Parse(GetType(Zenrerix.Core.PayMethods), dt_pay_cost.Rows(0)("PayMethod")), Zenrerix.Core.PayMethods)

            ' Maps the enum value to a zero-based radio index by subtracting one, e.g. value 2
            ' selects the second item.
            Me.rdrgrpPayKind.SelectedIndex = Me.rdrgrpPayKind.EditValue - 1
            ' Pay method value 3 locks both the pay kind and the reference number against editing.
            If Me.rdrgrpPayKind.EditValue = 3 Then
                Me.rdrgrpPayKind.Enabled = False
                Me.txtRefNo.Enabled = False
            End If
            ' A database null leaves the reference box unchanged.
            If Not IsDBNull(dt_pay_cost.Rows(0)("RefNo")) Then
                Me.txtRefNo.Text = dt_pay_cost.Rows(0)("RefNo")
            End If

            Me.MemoExEditSrc.Text = CostEntity.Comment
            Dim DuesEntity As Zenrerix.DALAccess.EntityClasses.DueEntity = Zenrerix.Core.Access.Dues.GetDueEntity(_Entity.DuesId.Value, My.Settings.ConnectionString)
            Me.MemoExEditTarget.Text = DuesEntity.Comments

        Catch ex As Exception
            ' Clearing the entity makes a later save fail inside its own Catch.
            _Entity = Nothing
            XtraMessageBox.Show(String.Format(My.Resources.ErrorMessageHelperText, My.Resources.SotoonSaveInformha, ex.Message),
                                                                My.Resources.WinformsCaptionError, _
                             Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub
End Class
