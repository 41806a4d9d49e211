' Links new child rows to the focused parent row and records whether any grid row on the unit form
' has been edited. A new row in GridView6 receives the focused owner row's ID, and a new row in
' GridView5 receives the focused tenant row's ID. If that parent ID is missing, DBNull or below
' zero, a message box is shown and the new row is deleted. Each RowUpdated handler on the five
' grid views sets dataChanged, and btnClose simply closes the form.
Partial Class mngUnitInfo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Becomes True after a row is committed in any of the five handled views; nothing in this file
    ''' resets it to False.
    ''' </summary>
    Private dataChanged As Boolean

    Private Sub GridView6_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridView6.InitNewRow
        ' AndAlso short-circuits, so a Nothing or DBNull value never reaches the numeric
        ' comparison; an owner ID of 0 passes, while -1 fails.
        If GridViewOwners.GetFocusedRowCellValue(colPersonUnitOwnerID) IsNot Nothing AndAlso Not IsDBNull(GridViewOwners.GetFocusedRowCellValue(colPersonUnitOwnerID)) AndAlso GridViewOwners.GetFocusedRowCellValue(colPersonUnitOwnerID) > -1 Then
            GridView6.SetRowCellValue(e.RowHandle, colOwnerAssetPersonUnitID, GridViewOwners.GetFocusedRowCellValue(colPersonUnitOwnerID))
        Else
            DevExpress.XtraEditors.XtraMessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
            ' Removes the freshly initialized row, so no asset row is kept without an owner link.
            GridView6.DeleteRow(e.RowHandle)
        End If
    End Sub

    Private Sub GridView5_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridView5.InitNewRow
        ' Same rule as the owner grid, applied to the focused tenant row.
        If GridViewTenants.GetFocusedRowCellValue(colPersonUnitTenantID) IsNot Nothing AndAlso Not IsDBNull(GridViewTenants.GetFocusedRowCellValue(colPersonUnitTenantID)) AndAlso GridViewTenants.GetFocusedRowCellValue(colPersonUnitTenantID) > -1 Then
            GridView5.SetRowCellValue(e.RowHandle, colTenantAssetPersonUnitID, GridViewTenants.GetFocusedRowCellValue(colPersonUnitTenantID))
        Else
            DevExpress.XtraEditors.XtraMessageBox.Show("", "", MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
            GridView5.DeleteRow(e.RowHandle)
        End If
    End Sub

    Private Sub GridViewTenants_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewTenants.RowUpdated
        dataChanged = True
    End Sub

    Private Sub GridViewOwners_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewOwners.RowUpdated
        dataChanged = True
    End Sub

    Private Sub GridViewUnitAssets_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewUnitAssets.RowUpdated
        dataChanged = True
    End Sub

    Private Sub GridView5_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView5.RowUpdated
        dataChanged = True
    End Sub

    Private Sub GridView6_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView6.RowUpdated
        dataChanged = True
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
