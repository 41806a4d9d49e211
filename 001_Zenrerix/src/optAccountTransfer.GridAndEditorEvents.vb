Imports DevExpress.XtraEditors
Imports Microsoft.Win32
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

''' <summary>
''' The transfers form's handlers that its other pieces name and none holds: the balances and
''' cheques of the chosen accounts, a new transfer's entry, the grid's texts, the forms that edit a
''' transfer and list the costs paid from it, and the transfer's receipt.
''' </summary>
Partial Public Class optAccountTransfer

    ''' <summary>
    ''' Empties the entry for a new transfer.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs)
        CalcEditMoney.Value = 0
        CalcEditKarmozd.Value = 0
        MemoExEditSrc.EditValue = Nothing
        MemoExEditTarget.EditValue = Nothing
        txtRefNo.Text = ""
        SearchLookUpEditCheques.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Dates the new transfer today and shows the balances the last one changed.
    ''' </summary>
    Private Sub NewBlankRow(ByVal sender As Object, ByVal e As EventArgs)
        PersianDatePickerTransferDate.PersianText.Text = PersianTools.GetPersianDate(Date.Now)
        cmbSrcAccount_SelectedIndexChanged(sender, e)
        cmbTargetAccount_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub cmbSrcAccount_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbSrcAccount.SelectedIndexChanged
        If IsNothing(cmbSrcAccount.EditValue) Then Exit Sub
        txtSrcMojodi.EditValue = Statistics.LoadMojodi(CInt(cmbSrcAccount.EditValue), G.ConnectionString, ChequeStatus.None, "")
        SearchLookUpEditCheques.Properties.DataSource = IssuedCheques.LoadIssuedCheques(G.ConnectionString, CInt(cmbSrcAccount.EditValue), 0, True, "", "", "", "", "", "", True, False)
        rdrgrpPayKind_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub cmbTargetAccount_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTargetAccount.SelectedIndexChanged
        If IsNothing(cmbTargetAccount.EditValue) Then Exit Sub
        txtTargetMojodi.EditValue = Statistics.LoadMojodi(CInt(cmbTargetAccount.EditValue), G.ConnectionString, ChequeStatus.None, "")
    End Sub

    ''' <summary>
    ''' A cheque of the source account is picked only when the transfer is by cheque (the fourth
    ''' item).
    ''' </summary>
    Private Sub rdrgrpPayKind_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdrgrpPayKind.SelectedIndexChanged
        lciCheques.Enabled = rdrgrpPayKind.SelectedIndex = 3 AndAlso cmbSrcAccount.SelectedIndex > -1
    End Sub

    Private Sub SearchLookUpEditCheques_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchLookUpEditCheques.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Clear Then SearchLookUpEditCheques.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' The transfer by a cheque is of the cheque's amount.
    ''' </summary>
    Private Sub SearchLookUpEditCheques_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SearchLookUpEditCheques.EditValueChanged
        If IsNothing(SearchLookUpEditCheques.EditValue) OrElse IsDBNull(SearchLookUpEditCheques.EditValue) Then Exit Sub
        CalcEditMoney.EditValue = IssuedCheques.GetIssuedCheque(CInt(SearchLookUpEditCheques.EditValue), G.ConnectionString).Amount
    End Sub

    ''' <summary>
    ''' The pay kind shows as its item's text and the cheque as its number.
    ''' </summary>
    Private Sub GridViewAccountTransfers_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles GridViewAccountTransfers.CustomColumnDisplayText
        If IsNothing(e.Value) OrElse IsDBNull(e.Value) OrElse e.Value.ToString() = "" Then Exit Sub
        If e.Column Is colPayKind Then
            For Each item As DevExpress.XtraEditors.Controls.RadioGroupItem In rdrgrpPayKind.Properties.Items
                If CInt(item.Value) = CInt(e.Value) Then e.DisplayText = item.Description
            Next
        ElseIf e.Column Is colChequeId Then
            e.DisplayText = IssuedCheques.GetIssuedCheque(CInt(e.Value), G.ConnectionString).Number
        End If
    End Sub

    Private Sub GridViewAccountTransfers_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridViewAccountTransfers.DoubleClick
        btnEdit.PerformClick()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEdit.Click
        If IsNothing(GridViewAccountTransfers.GetFocusedRow) Then Exit Sub
        Using edit As New optAccountTransferEdit
            edit.ACCTID = CInt(GridViewAccountTransfers.GetFocusedRowCellValue(colId))
            If edit.ShowDialog() = Windows.Forms.DialogResult.OK Then FillGrid()
        End Using
    End Sub

    Private Sub btnAssociatedExpenses_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAssociatedExpenses.Click
        If IsNothing(GridViewAccountTransfers.GetFocusedRow) Then Exit Sub
        Using expenses As New optAccountTransferAssociatedExpenses
            expenses.AccountTransferID = CInt(GridViewAccountTransfers.GetFocusedRowCellValue(colId))
            expenses.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Prints the receipt of the money the focused transfer brought into its target account, as
    ''' the extra transactions print a deposit's.
    ''' </summary>
    Private Sub BtnPrintResid_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPrintResid.Click
        If IsNothing(GridViewAccountTransfers.GetFocusedRow) Then Exit Sub
        Dim receipts As New ArrayList
        For Each receipt As DataRow In Dues.GetPaymentsHistory(CInt(GridViewAccountTransfers.GetFocusedRowCellValue(colIncID)), G.ConnectionString).Rows
            receipts.Add(receipt("ID"))
        Next
        If receipts.Count = 0 Then Exit Sub
        Dim dtPayment As DataTable = Payments.ListPayments("", "", "", "", "", "", "", True, "", "", ChequeStatus.All, True, "", receipts, "", "", "", G.ConnectionString, 0, 0, True, False, "", "", "", "", "", False, True, "", True, True, PayMethods.All, False, False)
        PrintReports.ResidDaryaftVajh(dtPayment, MyDocumentsPath & FrxResidDaryaftVajhPath, G.ConnectionString, "")
    End Sub

    ''' <summary>
    ''' Keeps the window's size as width-height where the main window reads it when it opens this
    ''' form again; a maximized window keeps none.
    ''' </summary>
    Private Sub optAccountTransfer_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Dim size As String = If(WindowState = FormWindowState.Normal, Width & "-" & Height, "")
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Application.Info.CompanyName & "\" & My.Application.Info.ProductName)
            key.SetValue(My.Application.Info.ProductName & "-Form-" & Name & "-Settings", size)
        End Using
    End Sub

End Class
