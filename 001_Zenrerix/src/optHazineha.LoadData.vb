' Reloads the expenses grid and marks which expenses have attachments. LoadData fetches the costs
' into the shared _costs table, keys it by its ID column, adds a HasAttachments column and then
' calls SetAttachmentsIcons, which looks rows up by that key. The table is then bound to the grid,
' and the previously focused row handle is restored.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

Partial Public Class optHazineha
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Needs _costs to already have its primary key and a HasAttachments column, so it runs only
    ''' after LoadData prepares them.
    ''' </summary>
    Sub SetAttachmentsIcons()

        Try
            Dim dtbl As DataTable = Attachments.CostsHaveAttachments(AppGlobals.Connection.ConnectionString)
            Dim row As DataRow
            For i = 0 To dtbl.Rows.Count - 1
                ' Expenses returned here but not in the loaded _costs give Nothing and are
                ' skipped. Rows without attachments keep DBNull rather than False.
                row = _costs.Rows.Find(dtbl.Rows(i)("ExpenseID"))
                If row IsNot Nothing Then
                    row("HasAttachments") = True
                End If
            Next

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(tMsg_Error, "Getting attachments icons", ex.Message), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Public Sub LoadData()

        RepositoryItemSearchLookUpEditContractor.DataSource = AppGlobals.ContractorsTable
        Try
            RepositoryItemSearchLookUpEditCheques.DataSource = IssuedCheques.LoadIssuedCheques(AppGlobals.Connection.ConnectionString, 0, 0, False, "", "", "", "", "", "", True, False)

            Dim focusedRowHandle As Integer = grdviewExpense.FocusedRowHandle
            ' The else branch passes the first four characters of today's Persian date joined with
            ' tSeparator_1_1.
            If BarEditItemPeriod.EditValue = tDateRanges_AllDays Then
                _costs = CostsAndPayments.GetCosts(New List(Of Integer), New List(Of Integer), AppGlobals.Connection.ConnectionString, CBool(BarToggleSwitchItemShowSystematics.EditValue), False, 0, "", "", 0, DivisionStatus.All)
            Else
                _costs = CostsAndPayments.GetCosts(New List(Of Integer), New List(Of Integer), AppGlobals.Connection.ConnectionString, CBool(BarToggleSwitchItemShowSystematics.EditValue), False, 0, PersianTools.GetPersianDate(Now).Substring(0, 4) & tSeparator_1_1, "", 0, DivisionStatus.All)
            End If
            ' Must come before SetAttachmentsIcons, since DataRowCollection.Find needs a primary
            ' key.
            _costs.PrimaryKey = New DataColumn() {_costs.Columns(tID)}

            _costs.Columns.Add("HasAttachments", GetType(Boolean))
            SetAttachmentsIcons()

            ' Clearing the source first makes the grid rebind to the new table.
            grdExpenses.DataSource = Nothing
            grdExpenses.DataSource = _costs

            grdviewExpense.BestFitColumns()

            'Returning old focused row
            grdviewExpense.FocusedRowHandle = focusedRowHandle

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(tMsg_Error, "Getting attachments icons", ex.Message), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

End Class
