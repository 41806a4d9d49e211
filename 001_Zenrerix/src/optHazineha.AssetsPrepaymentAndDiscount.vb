' Code-behind for the cost list form: its handlers open child dialogs for the cost focused in
' grdviewExpense and reload the grid when a dialog reports a change. Each handler reads the cost
' id, and sometimes the contractor, from the focused row. Each handler checks the row's state
' before it opens a dialog. After a successful dialog, the grid is reloaded and focus returns to
' the previous row handle. Edits and discounts then search by cost id if the row at that handle
' now holds another cost.
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Microsoft.Win32
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPdfViewer

Partial Public Class optHazineha
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Cost table bound to grdExpenses. The prepayment handler replaces it directly with the result
    ''' of CostsAndPayments.GetCosts.
    ''' </summary>
    Private m_dtCosts As DataTable

    ''' <summary>
    ''' While True, changes to the period selector are ignored, so they neither save a setting nor
    ''' trigger LoadData.
    ''' </summary>
    Private m_blnIsLoadingData As Boolean

    ''' <summary>
    ''' Opens the related-assets dialog for the focused cost. Any exception is shown to the user in
    ''' a message box instead of being raised.
    ''' </summary>
    Private Sub btnRelatedAssets_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRelatedAssets.Click
        Try
            If grdviewExpense.SelectedRowsCount > 0 Then
                Dim op As New optCostRelatedAssets
                ' Only a focused row whose id is greater than -1 opens the dialog.
                If grdviewExpense.GetFocusedRowCellValue(colExpId) > -1 Then
                    op.CostId = CType(grdviewExpense.GetFocusedRowCellValue(colExpId), Integer)
                    Dim strOptWindowState As String
                    Using rkZenrerix As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\ZalsaFen\Zenrerix")
                        strOptWindowState = rkZenrerix.GetValue("MainFormState")
                    End Using
                    ' A missing, empty or "Maximized" saved state opens the dialog maximized. Any
                    ' other value is read as width*height; for example, "1024*768" gives width
                    ' 1024 and height 768.
                    If strOptWindowState <> "Maximized" And strOptWindowState <> "" Then
                        op.WindowState = FormWindowState.Normal
                        op.Width = CType(strOptWindowState.Substring(0, strOptWindowState.IndexOf("*")), Integer)
                        op.Height = CType(strOptWindowState.Substring(strOptWindowState.IndexOf("*") + 1), Integer)
                    Else
                        op.WindowState = FormWindowState.Maximized
                    End If
                    Dim dlgRes As DialogResult = op.ShowDialog
                End If
            End If
        Catch ex As Exception
            Dim dlgRes As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message, My.Resources.general_caption_Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the period choice and reloads the list.
    ''' </summary>
    Private Sub BarEditItemPeriod_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarEditItemPeriod.EditValueChanged
        If Not m_blnIsLoadingData Then
            ' The month option saves "DaramadHazineh_Period" and every other option saves
            ' "DaramadHazineh_Period_Date". The cached settings are then reread so that LoadData
            ' sees the new value.
            If BarEditItemPeriod.EditValue = My.Resources.optDaramadHazinehInputPeriod_Month Then
                Settings.SetSettingValue("DaramadHazineh", "DaramadHazineh_Period", A.k.UserId, userContentDB.ConnectionString)
            Else
                Settings.SetSettingValue("DaramadHazineh", "DaramadHazineh_Period_Date", A.k.UserId, userContentDB.ConnectionString)
            End If
            A.l.LastReadSettings = Settings.GetAllSettingValues(userContentDB.ConnectionString)
            LoadData()
        End If
    End Sub

    ''' <summary>
    ''' Pays the focused cost from a prepayment of the cost's contractor.
    ''' </summary>
    Private Sub btnPayWithPrePayment_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayWithPrePayment.ItemClick
        ' A cost with no contractor cannot be paid this way and only shows a warning.
        If IsDBNull(grdviewExpense.GetFocusedRowCellValue(colContractor)) Then
            Dim dlgRes As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(My.Resources.Msg_Warning_CantPaySystematic, My.Resources.notific_caption_Attention, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Else
            ' Only unpaid costs open the dialog. Already paid costs get a warning.
            If grdviewExpense.GetFocusedRowCellValue(colPaid) = False Then
                Dim op As New optPrePaymentPayWithCost
                op.PersonId = grdviewExpense.GetFocusedRowCellValue(colContractor)
                op.CostId = grdviewExpense.GetFocusedRowCellValue(colExpId)
                Dim intDlgRes As DialogResult = op.ShowDialog
                If intDlgRes = Windows.Forms.DialogResult.OK Then
                    Dim intCurrentRowHandle As Integer = grdviewExpense.FocusedRowHandle
                    ' On OK, the cost table is refetched with the current systematic toggle, and
                    ' focus is restored to the previous row handle by position.
                    m_dtCosts = CostsAndPayments.GetCosts(New List(Of Integer), New List(Of Integer), userContentDB.ConnectionString, CType(BarToggleSwitchItemShowSystematics.EditValue, Boolean), False, 0, "", "", 0, DivisionStatus.DivisionNotApplied)
                    grdExpenses.DataSource = m_dtCosts
                    grdviewExpense.FocusedRowHandle = intCurrentRowHandle
                End If
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show(My.Resources.Msg_Warning_PrePaymentCostPayed, My.Resources.notific_caption_Attention, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the post-payment discount dialog. It acts only when exactly one row is selected.
    ''' </summary>
    Private Sub btnDiscountAfterPayment_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDiscountAfterPayment.ItemClick
        If grdviewExpense.SelectedRowsCount = 1 Then
            ' The paid state comes from the stored cost entity rather than from the grid cell.
            Dim objCostEntity As DALAccess.EntityClasses.CostEntity = CostsAndPayments.GetCostEntity(CType(grdviewExpense.GetFocusedRowCellValue(colExpId), Integer), userContentDB.ConnectionString)
            If objCostEntity.Paid = False Then
                Dim dlgRes As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(My.Resources.msg_info_CantDiscountNoPayments, My.Resources.notific_caption_Attention, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                If IsDBNull(grdviewExpense.GetFocusedRowCellValue(colContractor)) Then
                    DevExpress.XtraEditors.XtraMessageBox.Show(My.Resources.Msg_Warning_CantPaySystematic, My.Resources.notific_caption_Attention, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Else
                    Dim op As New optHazinehDiscountAfterPayment
                    op.CostId = grdviewExpense.GetFocusedRowCellValue(colExpId)
                    Dim intDlgRes As DialogResult = op.ShowDialog
                    ' Only a Yes result means something changed and needs a reload.
                    If intDlgRes = Windows.Forms.DialogResult.Yes Then
                        Dim intCurrentRowHandle As Integer = grdviewExpense.FocusedRowHandle
                        LoadData()
                        grdviewExpense.FocusedRowHandle = intCurrentRowHandle
                        ' After the reload, the old handle may point to a different cost. In that
                        ' case the row is found again by id, and if the id is gone, focus stays on
                        ' the old handle.
                        If grdviewExpense.GetFocusedRowCellValue(colExpId) <> op.CostId Then
                            intCurrentRowHandle = grdviewExpense.LocateByValue(colExpId.FieldName, op.CostId)
                            If intCurrentRowHandle <> DevExpress.Data.DataController.InvalidRow Then grdviewExpense.FocusedRowHandle = intCurrentRowHandle
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the edit dialog for the single selected cost. If the dialog returns Yes, the list is
    ''' reloaded and the edited cost is refocused by handle first, then by id.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If grdviewExpense.SelectedRowsCount = 1 Then
            Dim op As New optHazinehEdit
            op.CostId = grdviewExpense.GetFocusedRowCellValue(colExpId)
            Dim intDlgRes As DialogResult = op.ShowDialog
            If intDlgRes = Windows.Forms.DialogResult.Yes Then
                Dim intCurrentRowHandle As Integer = grdviewExpense.FocusedRowHandle
                LoadData()
                grdviewExpense.FocusedRowHandle = intCurrentRowHandle
                If grdviewExpense.GetFocusedRowCellValue(colExpId) <> op.CostId Then
                    intCurrentRowHandle = grdviewExpense.LocateByValue(colExpId.FieldName, op.CostId)
                    If intCurrentRowHandle <> DevExpress.Data.DataController.InvalidRow Then grdviewExpense.FocusedRowHandle = intCurrentRowHandle
                End If
            End If
        End If
    End Sub
End Class
