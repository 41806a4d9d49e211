' A form for editing three lists of asset types (group, person and unit), each shown in its own
' grid bound to a DataTable. LoadData fetches the three tables and binds them. User edits build up
' as row states in those tables. Save walks each table, sends an insert, delete or update per row
' state, and then accepts the rows it visited. The IsChanges flag and any pending deleted rows
' decide whether closing the form asks to save. Validation handlers reject rows without a title,
' and RowDeleting handlers refuse to delete a type that IsUsed reports as in use.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.FactoryClasses
Imports Zenrerix.DALAccess.EntityClasses
Public Class AssestType
    ''' <summary>
    ''' Set to True by any of the three RowUpdated handlers and cleared only when Save finishes all
    ''' three loops. Deleting a row does not set it, so FormClosing checks for deleted rows
    ''' separately.
    ''' </summary>
    Dim IsChanges As Boolean = False
    ''' <summary>
    ''' Despite its name, this handler is wired to the persons grid view.
    ''' </summary>
    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewPersonsAssets.RowUpdated
        IsChanges = True
    End Sub

    ''' <summary>
    ''' If LoadData fails, the error is shown here and the form still opens, showing whatever tables
    ''' were bound before the failure.
    ''' </summary>
    Private Sub AssestType_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            LoadData()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("بروز خطا: {0}", ex.Message), "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    ''' <summary>
    ''' Dt, Dt2 and Dt3 hold the group, person and unit types, and Save reads their row states. Each
    ''' starts as an empty table, so FormClosing's GetChanges calls still have a table to query if a
    ''' fetch fails before replacing it.
    ''' </summary>
    Private Dt As New DataTable
    Private Dt2 As New DataTable
    Private Dt3 As New DataTable
    Private Sub LoadData()
        Try
            Dt = GroupAssetTypes.List(ConnectionInfo.Connection.ConnectionString)
            grdGroupAssets.DataSource = Dt
            ' RejectChanges clears any pending changes the returned table carries, so Save and
            ' FormClosing start from a table with no edits.
            Dt.RejectChanges()
            Dt2 = PersonAssetTypes.List(ConnectionInfo.Connection.ConnectionString)
            grdPersonsAssets.DataSource = Dt2
            Dt2.RejectChanges()
            Dt3 = UnitAssetTypes.List(ConnectionInfo.Connection.ConnectionString)
            grdUnitAssets.DataSource = Dt3
            Dt3.RejectChanges()

        Catch ex As Exception
            ' Callers display only this message, in the form load handler, the save button handler
            ' or FormClosing.
            Throw New Exception(ex.Message)
        End Try
    End Sub
    Private Sub Save()
        ' Collects every row the loops visit, whatever its state, so the Finally block can accept
        ' exactly those rows.
        Dim Sent As New List(Of DataRow)
        Try
            ' Each row that was sent is accepted in the Finally block, so a second Save after a
            ' failure does not send it again. The save button also reloads the tables
            ' afterwards.
            For i As Integer = 0 To Dt.Rows.Count - 1
                ' Unchanged rows match no case but are still added to Sent, and accepting them has
                ' no effect.
                Select Case Dt.Rows(i).RowState
                    Case DataRowState.Added
                        Dim AssetType1 As New AssetTypeEntity
                        ' TopGroup and Group are copied only when not DBNull, otherwise the entity
                        ' keeps its own defaults. Title is copied with no DBNull check, and
                        ' ValidateRow rejects rows whose title is DBNull.
                        If Not IsDBNull(Dt.Rows(i).Item("TopGroup")) Then AssetType1.TopGroup = Dt.Rows(i).Item("TopGroup")
                        If Not IsDBNull(Dt.Rows(i).Item("Group")) Then AssetType1.Group = Dt.Rows(i).Item("Group")
                        AssetType1.Title = Dt.Rows(i).Item("Title")
                        GroupAssetTypes.Insert(AssetType1, SessionInfo.CurrentUser, ConnectionInfo.Connection.ConnectionString)
                    Case DataRowState.Deleted
                        ' A deleted row's current values cannot be read, so the ID comes from the
                        ' Original version. DataTable itself removes a row that was added and then
                        ' deleted before saving, so such a row never reaches this case.
                        GroupAssetTypes.Delete(Dt.Rows(i).Item("ID", DataRowVersion.Original), SessionInfo.CurrentUser, ConnectionInfo.Connection.ConnectionString)
                    Case DataRowState.Modified
                        Dim AssetType1 As New AssetTypeEntity
                        If Not IsDBNull(Dt.Rows(i).Item("TopGroup")) Then AssetType1.TopGroup = Dt.Rows(i).Item("TopGroup")
                        If Not IsDBNull(Dt.Rows(i).Item("Group")) Then AssetType1.Group = Dt.Rows(i).Item("Group")
                        AssetType1.Id = Dt.Rows(i).Item("ID")
                        AssetType1.Title = Dt.Rows(i).Item("Title")
                        GroupAssetTypes.Update(AssetType1, SessionInfo.CurrentUser, ConnectionInfo.Connection.ConnectionString)
                End Select
                ' The row is recorded only after its call returns. If Insert, Update or Delete
                ' throws, this row stays pending, while rows sent earlier in any of the three
                ' tables are still accepted.
                Sent.Add(Dt.Rows(i))
            Next
            For i As Integer = 0 To Dt2.Rows.Count - 1
                Select Case Dt2.Rows(i).RowState
                    Case DataRowState.Added
                        Dim AssetType1 As New PersonAssetTypeEntity
                        If Not IsDBNull(Dt2.Rows(i).Item("Comment")) Then AssetType1.Comment = Dt2.Rows(i).Item("Comment")
                        ' In the person and unit tables the grid's Title column maps to the
                        ' entity's Name, and Comment is optional.
                        AssetType1.Name = Dt2.Rows(i).Item("Title")
                        PersonAssetTypes.Insert(AssetType1, SessionInfo.CurrentUser, ConnectionInfo.Connection.ConnectionString)
                    Case DataRowState.Deleted
                        PersonAssetTypes.Delete(Dt2.Rows(i).Item("ID", DataRowVersion.Original), SessionInfo.CurrentUser, ConnectionInfo.Connection.ConnectionString)
                    Case DataRowState.Modified
                        Dim AssetType1 As New PersonAssetTypeEntity
                        If Not IsDBNull(Dt2.Rows(i).Item("Comment")) Then AssetType1.Comment = Dt2.Rows(i).Item("Comment")
                        AssetType1.Id = Dt2.Rows(i).Item("ID")
                        AssetType1.Name = Dt2.Rows(i).Item("Title")

                        PersonAssetTypes.Update(AssetType1, SessionInfo.CurrentUser, ConnectionInfo.Connection.ConnectionString)
                End Select
                Sent.Add(Dt2.Rows(i))
            Next

            For i As Integer = 0 To Dt3.Rows.Count - 1
                Select Case Dt3.Rows(i).RowState
                    Case DataRowState.Added
                        Dim AssetType1 As New UnitAssetTypeEntity
                        If Not IsDBNull(Dt3.Rows(i).Item("Comment")) Then AssetType1.Comment = Dt3.Rows(i).Item("Comment")
                        AssetType1.Name = Dt3.Rows(i).Item("Title")
                        UnitAssetTypes.Insert(AssetType1, SessionInfo.CurrentUser, ConnectionInfo.Connection.ConnectionString)
                    Case DataRowState.Deleted
                        UnitAssetTypes.Delete(Dt3.Rows(i).Item("ID", DataRowVersion.Original), SessionInfo.CurrentUser, ConnectionInfo.Connection.ConnectionString)
                    Case DataRowState.Modified
                        Dim AssetType1 As New UnitAssetTypeEntity
                        If Not IsDBNull(Dt3.Rows(i).Item("Comment")) Then AssetType1.Comment = Dt3.Rows(i).Item("Comment")
                        AssetType1.Id = Dt3.Rows(i).Item("ID")
                        AssetType1.Name = Dt3.Rows(i).Item("Title")
                        UnitAssetTypes.Update(AssetType1, SessionInfo.CurrentUser, ConnectionInfo.Connection.ConnectionString)
                End Select
                Sent.Add(Dt3.Rows(i))
            Next
            ' Reached only when every row in all three tables was sent. After a failure the flag
            ' stays set, so closing the form still prompts.
            IsChanges = False
        Catch ex As Exception
            ' The Finally block runs before this exception reaches the caller, so rows sent before
            ' the failure are already accepted by then.
            Throw New Exception(ex.Message)
        Finally
            ' Accepting is deferred until after the loops because accepting a Deleted row removes
            ' it from Rows. Doing it inside a loop would shift the indexes that loop is walking.
            For Each Row As DataRow In Sent
                Row.AcceptChanges()
            Next
        End Try
    End Sub
    Private Sub AssestType_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' GetChanges returns Nothing when no row has the given state. For example, a deletion in
        ' the unit grid alone, with no cell edits, still triggers the prompt through Dt3.
        If IsChanges OrElse Dt.GetChanges(DataRowState.Deleted) IsNot Nothing OrElse Dt2.GetChanges(DataRowState.Deleted) IsNot Nothing OrElse Dt3.GetChanges(DataRowState.Deleted) IsNot Nothing Then
            ' Button3 (Cancel) is the default, so pressing Enter keeps the form open. Yes saves
            ' and then lets the close go ahead unless the save fails.
            Select Case DevExpress.XtraEditors.XtraMessageBox.Show("آیا تغییرات ذخیره شود؟", "ذخیره تغییرات", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                Case DialogResult.Yes
                    Try
                        Save()
                    Catch ex As Exception
                        e.Cancel = True
                        DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("بروز خطا: {0}", ex.Message), "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End Try
                ' No lets the form close without saving, and the pending edits are discarded with
                ' it.
                Case DialogResult.No
                Case DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub

    Private Sub grdUnitAssets_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewUnitAssets.RowUpdated
        IsChanges = True
    End Sub

    Private Sub grdGroupAssets_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewGroupAssets.RowUpdated
        IsChanges = True
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The flyout and reload run only if Save succeeds. LoadData then refetches all three tables,
    ''' so the grids show what the database now holds, including rows just inserted.
    ''' </summary>
    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        Try
            Save()
            FlyoutPanel1.ShowPopup()
            LoadData()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("بروز خطا: {0}", ex.Message), "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Only a DBNull title fails here, and the error is attached to the title column. An empty
    ''' string passes this check and is caught instead by ValidatingEditor when the cell is edited.
    ''' </summary>
    Private Sub GridView2_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles GridViewGroupAssets.ValidateRow
        If IsDBNull(GridViewGroupAssets.GetRowCellValue(e.RowHandle, grdcolGroupAssetTitle)) Then
            e.Valid = False
            GridViewGroupAssets.SetColumnError(grdcolGroupAssetTitle, "عنوان را وارد نمائید")
        End If
    End Sub

    Private Sub GridView2_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles GridViewGroupAssets.ValidatingEditor

        ' Non-empty values return at once. An empty or DBNull value is rejected only when the
        ' focused column is the title. For example, clearing the title cell gives "" and fails,
        ' while clearing any other cell passes.
        If Not IsDBNull(e.Value) AndAlso e.Value.ToString() <> String.Empty Then Return
        Dim fcName As String = GridViewGroupAssets.FocusedColumn.Name
        Select Case fcName
            Case grdcolGroupAssetTitle.Name ' check if column name is equal to XYZ column name
                e.Valid = False
                e.ErrorText = "عنوان را وارد نمائید"
        End Select
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to the unit grid view.
    ''' </summary>
    Private Sub GridView1_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewUnitAssets.ValidateRow
        If IsDBNull(GridViewUnitAssets.GetRowCellValue(e.RowHandle, grdcolUnitAssetTitle)) Then
            e.Valid = False
            GridViewUnitAssets.SetColumnError(grdcolUnitAssetTitle, "عنوان را وارد نمائید")
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the group grid's editor check, applied to the unit title column.
    ''' </summary>
    Private Sub GridView1_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridViewUnitAssets.ValidatingEditor

        If Not IsDBNull(e.Value) AndAlso e.Value.ToString() <> String.Empty Then Return
        Dim fcName As String = GridViewUnitAssets.FocusedColumn.Name
        Select Case fcName
            Case grdcolUnitAssetTitle.Name ' check if column name is equal to XYZ column name
                e.Valid = False
                e.ErrorText = "عنوان را وارد نمائید"
        End Select
    End Sub

    ''' <summary>
    ''' Same title rule as the other two grids, for the persons grid.
    ''' </summary>
    Private Sub GridViewPersonsAssets_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles GridViewPersonsAssets.ValidateRow
        If IsDBNull(GridViewPersonsAssets.GetRowCellValue(e.RowHandle, colPersonsAssetsTitle)) Then
            e.Valid = False
            GridViewPersonsAssets.SetColumnError(colPersonsAssetsTitle, "عنوان را وارد نمائید")
        End If
    End Sub

    Private Sub GridViewPersonsAssets_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles GridViewPersonsAssets.ValidatingEditor

        If Not IsDBNull(e.Value) AndAlso e.Value.ToString() <> String.Empty Then Return
        Dim fcName As String = GridViewPersonsAssets.FocusedColumn.Name
        Select Case fcName
            Case colPersonsAssetsTitle.Name ' check if column name is equal to XYZ column name
                e.Valid = False
                e.ErrorText = "عنوان را وارد نمائید"
        End Select
    End Sub

    ''' <summary>
    ''' Runs before the grid deletes the row. If IsUsed returns true or throws, the deletion is
    ''' cancelled, so the row never becomes Deleted and Save never sends a delete for it.
    ''' </summary>
    Private Sub GridView2_RowDeleting(sender As Object, e As RowDeletingEventArgs) Handles GridViewGroupAssets.RowDeleting
        Try
            If GroupAssetTypes.IsUsed(Me.GridViewGroupAssets.GetRowCellValue(e.RowHandle, "ID"), ConnectionInfo.Connection.ConnectionString) Then
                e.Cancel = True
                DevExpress.XtraEditors.XtraMessageBox.Show("این گروه مورد استفاده قرار گرفته است و قابل حذف نمی باشد", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            e.Cancel = True
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("بروز خطا: {0}", ex.Message), "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Same in-use check for the unit grid, with its own message.
    ''' </summary>
    Private Sub GridView1_RowDeleting(sender As Object, e As RowDeletingEventArgs) Handles GridViewUnitAssets.RowDeleting
        Try
            If UnitAssetTypes.IsUsed(Me.GridViewUnitAssets.GetRowCellValue(e.RowHandle, "ID"), ConnectionInfo.Connection.ConnectionString) Then
                e.Cancel = True
                DevExpress.XtraEditors.XtraMessageBox.Show("این واحد مورد استفاده قرار گرفته است و قابل حذف نمی باشد", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            e.Cancel = True
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("بروز خطا: {0}", ex.Message), "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Same in-use check for the persons grid. It uses the same message text as the group grid.
    ''' </summary>
    Private Sub GridViewPersonsAssets_RowDeleting(sender As Object, e As RowDeletingEventArgs) Handles GridViewPersonsAssets.RowDeleting
        Try
            If PersonAssetTypes.IsUsed(Me.GridViewPersonsAssets.GetRowCellValue(e.RowHandle, "ID"), ConnectionInfo.Connection.ConnectionString) Then
                e.Cancel = True
                DevExpress.XtraEditors.XtraMessageBox.Show("این گروه مورد استفاده قرار گرفته است و قابل حذف نمی باشد", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            e.Cancel = True
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format("بروز خطا: {0}", ex.Message), "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
