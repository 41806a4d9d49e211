' Bulk-edits serial-number records in a grid bound to a DataTable and sends the user's edits and
' deletions back in one batch. Load applies the auto-filter-row setting and then calls
' ReloadAssetsSerials, which fetches the rows for AssetId and binds them. The same DataTable stays
' in a field so that btnAcceptChanges can read each row's RowState after the user has edited the
' grid. Saving sorts deleted and modified rows into two lists and passes them to
' GroupAssets.BatchEditSerials. It then reloads, so the grid shows fresh data with no pending row
' states. On closing, the window size or maximized state is written to the current user's
' registry.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access

Public Class optAssetsSerials   ' این صفحه برای ویرایش گروهی سریال ها و اطلاعات مربوط به آنها قرار داده شده است

    ''' <summary>
    ''' Held after binding so the save handler reads RowState from the same rows the grid edits.
    ''' Each reload replaces it with a new table.
    ''' </summary>
    Dim grdAssetsSerialsTable As DataTable
    ''' <summary>
    ''' Set when the grid commits a row edit and cleared after a successful save.
    ''' </summary>
    Dim grdAssetsSerialsChanged As Boolean = False

    ''' <summary>
    ''' Must be set before the form loads, because Load fetches rows with it. It is passed to
    ''' ListSerials unchanged, including 0.
    ''' </summary>
    Public AssetId As Integer = 0
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        If AssetId = 0 Then
            A.l.ShowPrintPreview(grdAssetsSerials, "مدیریت شماره های سریال کالاها", 100, True)
        Else
            A.l.ShowPrintPreview(grdAssetsSerials, "مدیریت شماره های سریال کالاها", 100, True)
        End If
    End Sub

    Private Sub optAssetsSerials_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Only the exact string "1" turns the auto-filter row on; any other value hides it.
            If A.l.SettingValue("Options", "AutoFilterRowAvtive") = "1" Then
                grdviewAssetsSerials.OptionsView.ShowAutoFilterRow = True
            Else
                grdviewAssetsSerials.OptionsView.ShowAutoFilterRow = False
            End If
            ReloadAssetsSerials()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(UI.ErrorMessage, vbCrLf, ex.Message), MessageTitle.Err, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub ReloadAssetsSerials()
        Try
            ' Fetching a new table discards every local row state, so edits that have not been
            ' saved are lost on reload.
            grdAssetsSerialsTable = Zenrerix.Core.Access.GroupAssets.ListSerials(AssetId, A.l.Connection.ConnectionString)
            grdAssetsSerials.DataSource = grdAssetsSerialsTable
            grdviewAssetsSerials.BestFitColumns()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(UI.ErrorMessage, vbCrLf, ex.Message), MessageTitle.Err, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub frmAssets_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' CreateSubKey opens the key if it exists and creates it otherwise. The Using block
        ' disposes it after the single write.
        Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\" & Application.ProductName)
            If Me.WindowState = FormWindowState.Maximized Then
                key.SetValue("optAssetsSerials", "WindowState: Maximized")
            Else
                ' For an 800 by 600 window this stores "Width: 800,Height: 600,
                ' WindowState:Normal" under the value name optAssetsSerials.
                key.SetValue("optAssetsSerials", String.Format("Width: {0},Height: {1}, WindowState:Normal", Me.Width, Me.Height))
            End If
        End Using
    End Sub

    Private Sub btnAcceptChanges_Click(sender As Object, e As EventArgs) Handles btnAcceptChanges.Click
        ' Rows.Count still includes rows marked Deleted until changes are accepted, so a table
        ' whose rows were all deleted passes this check.
        If grdAssetsSerialsTable.Rows.Count = 0 Then Return
        grdviewAssetsSerials.ClearColumnsFilter()
        Dim DeleteedAssetSerials As New List(Of AssetSerial)
        Dim EditedAssetSerials As New List(Of AssetSerial)
        Try
            ' An index-based loop over the table, not the view, reaches deleted rows as well,
            ' because they remain in the collection.
            For i As Integer = 0 To grdAssetsSerialsTable.Rows.Count - 1
                ' Only Deleted and Modified rows are collected. Rows in any other state, including
                ' newly added ones, are not sent.
                Select Case CType(grdAssetsSerialsTable.Rows(i), DataRow).RowState
                    Case DataRowState.Deleted
                        Dim deletedrow As New AssetSerial
                        ' Reading a deleted row's current version throws, so the Id is read from
                        ' the Original version.
                        deletedrow.Id = grdAssetsSerialsTable.Rows(i)("Id", DataRowVersion.Original)
                        DeleteedAssetSerials.Add(deletedrow)
                    Case DataRowState.Modified
                        Dim editedRow As New AssetSerial
                        editedRow.Id = grdAssetsSerialsTable.Rows(i)("Id")

                        ' Each nullable column maps DBNull to Nothing, so the receiving property
                        ' gets its type's default rather than a cast error.
                        If Not IsDBNull(CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("SerialNumber")) Then
                            editedRow.SerialNumber = CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("SerialNumber")
                        Else
                            editedRow.SerialNumber = Nothing
                        End If
                        If Not IsDBNull(CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("AssetNumber")) Then
                            editedRow.AssetNumber = CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("AssetNumber")
                        Else
                            editedRow.AssetNumber = Nothing
                        End If
                        If Not IsDBNull(CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("Status")) Then
                            editedRow.Status = CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("Status")
                        Else
                            editedRow.Status = Nothing
                        End If
                        If Not IsDBNull(CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("Description")) Then
                            editedRow.Description = CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("Description")
                        Else
                            editedRow.Description = Nothing
                        End If
                        If Not IsDBNull(CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("InstallDate")) Then
                            editedRow.InstallDate = CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("InstallDate")
                        Else
                            editedRow.InstallDate = Nothing
                        End If
                        If Not IsDBNull(CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("InstallPlace")) Then
                            editedRow.InstallPlace = CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("InstallPlace")
                        Else
                            editedRow.InstallPlace = Nothing
                        End If
                        ' The two value columns fall back to 0 instead of Nothing when the cell is
                        ' DBNull.
                        If Not IsDBNull(CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("InitialValue")) Then
                            editedRow.InitialValue = CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("InitialValue")
                        Else
                            editedRow.InitialValue = 0
                        End If
                        If Not IsDBNull(CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("CurrentValue")) Then
                            editedRow.CurrentValue = CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("CurrentValue")
                        Else
                            editedRow.CurrentValue = 0
                        End If
                        If Not IsDBNull(CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("WarrantyDate")) Then
                            editedRow.WarrantyDate = CType(grdAssetsSerialsTable.Rows(i), DataRow).Item("WarrantyDate")
                        Else
                            editedRow.WarrantyDate = Nothing
                        End If
                        EditedAssetSerials.Add(editedRow)
                End Select
            Next
            If DeleteedAssetSerials.Count > 0 Then
                ' The message has only an OK button and its result is not checked, so the batch
                ' call below runs whatever the user does.
                Dim popupDelete = XtraMessageBox.Show(UI.DeleteProcessserials, UI.Warning, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
            ' Deletions and edits go in one call together with the current user id. If it throws,
            ' the flag stays set and the grid keeps its pending changes.
            Zenrerix.Core.Access.GroupAssets.BatchEditSerials(DeleteedAssetSerials, EditedAssetSerials, A.k.UserId, A.l.Connection.ConnectionString)
            Me.FlyoutPanel1.ShowPopup()
            grdAssetsSerialsChanged = False
            ' Reloading after the save leaves the grid with no Deleted or Modified rows, so
            ' pressing the button again sends nothing new.
            ReloadAssetsSerials()

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(UI.ErrorMessage, vbCrLf, ex.Message), MessageTitle.Err, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub grdviewAssetsSerials_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles grdviewAssetsSerials.RowUpdated

        ' Fires after the grid commits an edited row to its data source.
        grdAssetsSerialsChanged = True
    End Sub

    Private Sub grdviewAssetsSerials_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles grdviewAssetsSerials.ValidateRow
        Dim serialValidate As Boolean = True

        If IsDBNull(grdviewAssetsSerials.GetRowCellValue(e.RowHandle, colSerialNumber)) Then
            serialValidate = False
        End If

        If IsDBNull(grdviewAssetsSerials.GetRowCellValue(e.RowHandle, colAssetNumber)) Then
            serialValidate = False
        Else : serialValidate = True
        End If
        If Not serialValidate Then
            ' Setting Valid to False keeps the row in edit mode so the user cannot leave it until
            ' it is corrected.
            e.Valid = serialValidate
            ' The message is set on both columns so each shows an error marker.
            grdviewAssetsSerials.SetColumnError(colSerialNumber, UI.ValidateSerialError)
            grdviewAssetsSerials.SetColumnError(colAssetNumber, UI.ValidateSerialError)
        End If
    End Sub
End Class
