' Lets the user browse, edit, add, delete and merge cost kinds in a DevExpress grid bound to
' grdKindDataTable. On load, LoadCostKinds fills the table and the two group combo lists.
' Committed grid edits leave rows Added or Modified, and RowUpdated raises KindsHaveChanged.
' SaveCostKindsChanges walks those row states, writes each changed row through
' Core.Access.CostKinds and clears the flag. Delete and merge save first when the flag is set,
' because the LoadCostKinds that follows replaces the table and would drop pending edits. Closing
' offers to save and stores the window size under the current user's registry.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports Zenrerix.Core
Imports DevExpress.XtraEditors
Imports Microsoft.Win32

''' <summary>
''' Category maintenance screen. Edits are kept in grdKindDataTable and written on save, or before a
''' delete or merge; deletes and merges go to the database at once.
''' </summary>
Public Class mngCostKinds
    ''' <summary>
    ''' The grid edits this table directly, and SaveCostKindsChanges reads its RowState values, so
    ''' the grid must stay bound to it. Each LoadCostKinds call replaces it with a fresh table whose
    ''' rows are all Unchanged.
    ''' </summary>
    Dim grdKindDataTable As DataTable = New DataTable
    ''' <summary>
    ''' Set by RowUpdated and cleared only after a save finishes every row. It decides whether
    ''' closing prompts and whether delete and merge save first.
    ''' </summary>
    Dim KindsHaveChanged As Boolean = False
    ''' <summary>
    ''' Starts True and is set False after the first load. Nothing else in this form reads it.
    ''' </summary>
    Private hasLayoutReloaded As Boolean = True
    Private Sub mngCostKinds_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' The prompt appears only when edits are pending, and its default button is Cancel
        ' (Button3).
        If KindsHaveChanged Then
            Select Case XtraMessageBox.Show(My.Resources.DoyYouWantSomeConfirm, "ذخیره تغییرات", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)

                Case DialogResult.Yes

                    Try
                        SaveCostKindsChanges()
                    Catch ex As Exception
                        ' A failed save cancels the close so the unsaved rows stay in the grid for
                        ' another try.
                        e.Cancel = True
                        XtraMessageBox.Show(String.Format(My.Resources.frmMessage, My.Resources.BdDsMsgTitle, ex.Message), My.Resources.Err, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End Try

                ' No closes without writing, discarding the pending rows.
                Case DialogResult.No

                Case DialogResult.Cancel

                    e.Cancel = True

            End Select

        End If
        ' This block runs after the prompt on every path, so the size is written even when the
        ' close was cancelled.
        Using regKey As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Resources.RegPath)
            If (Me.WindowState = FormWindowState.Maximized) Then
                ' A maximized window is stored as a marker value instead of a size.
                regKey.SetValue(My.Resources.LastWindowsSize, My.Resources.maximized)
            Else
                ' Otherwise the width and height are formatted with the RegPathSizes pattern.
                regKey.SetValue(My.Resources.LastWindowsSize, String.Format(My.Resources.RegPathSizes, Me.Width, Me.Height))
            End If
        End Using

    End Sub
    ''' <summary>
    ''' Loads every cost kind with empty filters and ExpenseType.All, rebinds the grid and rebuilds
    ''' both combo lists from a second query. Any row state held in the previous table is lost.
    ''' </summary>
    Private Sub LoadCostKinds()
        Try

            grdKindDataTable = Core.Access.CostKinds.GetCostKindsAsDataTable("", "", Core.ExpenseType.All, Globals.DbConnection.ConnectionString)
            grdHazinehKind.DataSource = grdKindDataTable
            Me.GridViewCostKind.BestFitColumns()

            Dim listOfGroup As List(Of Core.Access.CostKind) = Core.Access.CostKinds.GetCostKinds(Core.BaseCostType.All, "", "", Core.ExpenseType.All, Globals.DbConnection.ConnectionString)

            Me.RepositoryItemComboBox1.Items.Clear()
            Me.RepositoryItemComboBox2.Items.Clear()

            ' Each combo gets every distinct non-empty value; kinds with TopGroup "X", "X" and ""
            ' add "X" once.
            For index As Integer = 0 To listOfGroup.Count - 1

                If listOfGroup(index).TopGroup.Length > 0 And Me.RepositoryItemComboBox1.Items.IndexOf(listOfGroup(index).TopGroup) = -1 Then Me.RepositoryItemComboBox1.Items.Add(listOfGroup(index).TopGroup)
                If listOfGroup(index).Group.Length > 0 And Me.RepositoryItemComboBox2.Items.IndexOf(listOfGroup(index).Group) = -1 Then Me.RepositoryItemComboBox2.Items.Add(listOfGroup(index).Group)

            Next

            Me.GridViewCostKind.ExpandAllGroups()
        Catch ex As Exception
            ' Only the message survives the rethrow; callers show it in a message box.
            Throw New Exception(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Inserts Added rows and updates Modified rows; Unchanged and Deleted rows are skipped. A
    ''' failure stops the loop: rows already written stay written and KindsHaveChanged stays True.
    ''' Group and TopGroup are left unset when the cell is DBNull, and IsSystematic is always sent
    ''' as False.
    ''' </summary>
    Private Sub SaveCostKindsChanges()
        Try
            For ithRow As Integer = 0 To grdKindDataTable.Rows.Count - 1
                Select Case grdKindDataTable.Rows(ithRow).RowState
                    Case DataRowState.Added
                        Dim cost As New Core.Access.CostKind

                        cost.CostTypeId = CInt(grdKindDataTable.Rows(ithRow)(colCostType.FieldName))

                        If Information.IsDBNull(grdKindDataTable.Rows(ithRow)(colGroup.FieldName)) = False Then
                            cost.Group = CStr(grdKindDataTable.Rows(ithRow)(colGroup.FieldName))
                        End If
                        cost.Title = CStr(grdKindDataTable.Rows(ithRow)(colTitle.FieldName))
                        If Information.IsDBNull(grdKindDataTable.Rows(ithRow)(colTopGroup.FieldName)) = False Then
                            cost.TopGroup = CStr(grdKindDataTable.Rows(ithRow)(colTopGroup.FieldName))
                        End If

                        cost.IsSystematic = False

                        Core.Access.CostKinds.Insert(cost, Zenrerix.Program.CurrentSessionInfo, Globals.DbConnection.ConnectionString)
                        ' Marking the inserted row Unchanged keeps a retry, after a later row
                        ' fails, from inserting it twice.
                        grdKindDataTable.Rows(ithRow).AcceptChanges()

                    Case DataRowState.Modified

                        Dim cost As New Core.Access.CostKind

                        cost.CostTypeId = CInt(grdKindDataTable.Rows(ithRow)(colCostType.FieldName))
                        ' Update needs the row's database key; Added rows have none yet, so the
                        ' insert branch skips it.
                        cost.Id = CInt(grdKindDataTable.Rows(ithRow)(colExpenseId.FieldName))
                        If Information.IsDBNull(grdKindDataTable.Rows(ithRow)(colGroup.FieldName)) = False Then
                            cost.Group = CStr(grdKindDataTable.Rows(ithRow)(colGroup.FieldName))
                        End If
                        cost.Title = CStr(grdKindDataTable.Rows(ithRow)(colTitle.FieldName))
                        If Information.IsDBNull(grdKindDataTable.Rows(ithRow)(colTopGroup.FieldName)) = False Then
                            cost.TopGroup = CStr(grdKindDataTable.Rows(ithRow)(colTopGroup.FieldName))
                        End If
                        cost.IsSystematic = False

                        Core.Access.CostKinds.Update(cost, Zenrerix.Program.CurrentSessionInfo, Globals.DbConnection.ConnectionString)

                End Select
            Next
            ' Reached only when every changed row was written without an exception.
            KindsHaveChanged = False
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub
    Private Sub mngCostKinds_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The auto filter row is shown only when the stored setting equals GridLoaded.
            If A.l.SettingValue(My.Resources.sgesList, My.Resources.sgesListDefault) = My.Resources.GridLoaded Then
                Me.GridViewCostKind.OptionsView.ShowAutoFilterRow = True

            Else

                Me.GridViewCostKind.OptionsView.ShowAutoFilterRow = False
            End If
            LoadCostKinds()
            hasLayoutReloaded = False
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.frmMessage, My.Resources.BdDsMsgTitle, ex.Message), _
                                                 My.Resources.Err, _
                                                 MessageBoxButtons.OK, _
                                                  MessageBoxIcon.Error, _
                                                 MessageBoxDefaultButton.Button1)
        End Try

    End Sub
    Private Sub GridViewCostKind_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles GridViewCostKind.RowUpdated
        ' Fires once a new or edited row is committed in the grid, which is when the DataTable row
        ' state changes.
        KindsHaveChanged = True
    End Sub

    Private Sub btnClose_Click(ByVal pSender As Object, ByVal pE As EventArgs) Handles btnClose.Click
        Close()
    End Sub
    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        Try
            ' Save first, then reload so the grid shows database-assigned Ids and clean row
            ' states.
            SaveCostKindsChanges()
            FlyoutPanel1.ShowPopup()
            LoadCostKinds()

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.frmMessage, My.Resources.BdDsMsgTitle, ex.Message), _
                                                 My.Resources.Err, _
                                                 MessageBoxButtons.OK, _
                                                  MessageBoxIcon.Error, _
                                                 MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If XtraMessageBox.Show( _
                                 My.Resources.DoyousureToDelet, _
                                  My.Resources.DeleteCaption, _
                                  MessageBoxButtons.YesNoCancel, _
                                  MessageBoxIcon.Exclamation, _
                                  MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
        Else
            Exit Sub
        End If
        Try
            Dim key_Id As Integer = CInt(Me.GridViewCostKind.GetFocusedRowCellValue(Me.colExpenseId))
            ' A key of zero or below skips the delete entirely.
            If key_Id > 0 Then
                ' A kind used in any cost is refused before pending edits are saved or anything is
                ' deleted.
                If Core.Access.CostKinds.IsUsedInCost(key_Id, Globals.DbConnection.ConnectionString) = True Then XtraMessageBox.Show(My.Resources.CannotBeDeleted, "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) : Exit Sub
                ' Pending edits are written first because the reload after the delete would
                ' discard them.
                If KindsHaveChanged Then SaveCostKindsChanges()
                Core.Access.CostKinds.Delete(key_Id, Zenrerix.Program.CurrentSessionInfo, Globals.DbConnection.ConnectionString)
                XtraMessageBox.Show(My.Resources.deletedSuccessfully, "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                LoadCostKinds()
            End If
        Catch ex As Exception

            ' The systemic case is recognised by exact message text. This works only if the
            ' exception text equals ItsSystemic; the rethrows in this form keep the message
            ' unchanged.
            If ex.Message = My.Resources.ItsSystemic Then
                XtraMessageBox.Show(My.Resources.ItsSystemicExplain, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else

                XtraMessageBox.Show(String.Format(My.Resources.frmMessage, My.Resources.BdDsMsgTitle, ex.Message), _
                                                         My.Resources.Err, _
                                                         MessageBoxButtons.OK, _
                                                         MessageBoxIcon.Error, _
                                                         MessageBoxDefaultButton.Button1)
            End If


        End Try
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        A.l.ShowPrintPreview(grdHazinehKind, My.Resources.CostKind, 100, False)
    End Sub

    ''' <summary>
    ''' Blocks committing a row without a title or cost type, so rows committed through the grid
    ''' reach SaveCostKindsChanges with both columns filled.
    ''' </summary>
    Private Sub GridViewCostKind_ValidateRow(ByVal sender As Object, ByVal e As ValidateRowEventArgs) Handles GridViewCostKind.ValidateRow
        If Information.IsDBNull(GridViewCostKind.GetRowCellValue(e.RowHandle, Me.colTitle)) Then
            e.Valid = False
            GridViewCostKind.SetColumnError(Me.colTitle, My.Resources.EnterTitle)

        End If
        If Information.IsDBNull(GridViewCostKind.GetRowCellValue(e.RowHandle, Me.colCostType)) Then
            e.Valid = False
            GridViewCostKind.SetColumnError(Me.colCostType, My.Resources.ChooseaCategory)

        End If
    End Sub
    Private Sub GridViewCostKind_ValidatingEditor(ByVal sender As Object, ByVal e As BaseContainerValidateEditorEventArgs) Handles GridViewCostKind.ValidatingEditor
        ' Any non-empty value passes at once. An empty value is rejected only in the Title and
        ' CostType columns; other columns accept it.
        If e.Value IsNot Nothing AndAlso Not Information.IsDBNull(e.Value) AndAlso e.Value.ToString().Length > 0 Then Return
        Select Case GridViewCostKind.FocusedColumn.Name

            Case Me.colTitle.Name
                e.Valid = False
                e.ErrorText = My.Resources.EnterTitle

            Case Me.colCostType.Name
                e.Valid = False
                e.ErrorText = My.Resources.ChooseaCategory

        End Select
    End Sub
    Private Sub grdCoursesView_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridViewCostKind.InitNewRow
        ' New rows start with IsSystematic 0, matching the False that SaveCostKindsChanges sends.
        GridViewCostKind.SetRowCellValue(e.RowHandle, Me.colIsSystematic, 0)
    End Sub

    Private Sub btnHowDevide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHowDevide.Click
        Dim focusedId As Object = GridViewCostKind.GetFocusedRowCellValue(Me.colExpenseId)
        ' A DBNull key, as on a new unsaved row, becomes 0, so the division dialog opens only for
        ' rows that already have a database Id.
        Dim selectedKeyId As Integer = If(Information.IsDBNull(focusedId), 0, CInt(focusedId))

        If selectedKeyId > 0 Then
            Dim newfrm = New mngExpenseTypeDivisionMethod
            newfrm.CostKindId = selectedKeyId
            newfrm.ShowDialog()
        End If

    End Sub

    Private Sub btnMergeKinds_Click(sender As Object, e As EventArgs) Handles btnMergeKinds.Click
        Try
            ' A merge needs at least two selected rows.
            If Me.GridViewCostKind.SelectedRowsCount < 2 Then

                XtraMessageBox.Show(My.Resources.selectdMoreThan1, "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub

            End If

            If XtraMessageBox.Show( _
                                My.Resources.AreyousureMerge, _
                                 My.Resources.DeleteCaption, _
                                 MessageBoxButtons.YesNoCancel, _
                                 MessageBoxIcon.Exclamation, _
                                 MessageBoxDefaultButton.Button2) = DialogResult.Yes Then


                ' The Ids are read from the "Id" column in the order GetSelectedRows returns the
                ' row handles.
                Dim ids(0 To Me.GridViewCostKind.SelectedRowsCount - 1) As Integer

                Dim selectedrows() As Integer = Me.GridViewCostKind.GetSelectedRows()

                For Ith_row As Integer = 0 To Me.GridViewCostKind.SelectedRowsCount - 1

                    ids(Ith_row) = CInt(Me.GridViewCostKind.GetRowCellValue(selectedrows(Ith_row), "Id"))

                Next

                ' Pending edits are saved before the merge for the same reason as in delete: the
                ' reload afterwards would discard them.
                If KindsHaveChanged Then SaveCostKindsChanges()
                Core.Access.CostKinds.Merge(ids, Program.CurrentSessionInfo, Globals.DbConnection.ConnectionString)
                Me.LabelControl1.Text = My.Resources.SuccesFullyDone
                ' The flyout label is set to the success text first, so the popup shows it.
                FlyoutPanel1.ShowPopup()

                LoadCostKinds()
            End If

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.frmMessage, My.Resources.BdDsMsgTitle, ex.Message), _
                                                     My.Resources.Err, _
                                                     MessageBoxButtons.OK, _
                                                      MessageBoxIcon.Error, _
                                                     MessageBoxDefaultButton.Button1)
        End Try

    End Sub

End Class
