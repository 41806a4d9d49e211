' Lets the user review, edit and delete projects in a grid, then send those changes to the
' database in one batch. The grid is bound to a DataTable loaded by Projects.LoadProjects, and the
' table's row states are the record of pending work. Deleted and modified rows are turned into
' ProjectEntity objects and passed to Projects.BatchEdit. This happens from the accept button or
' from the save prompt when the form closes. New projects are added through the separate
' optProjectsAdd dialog, after which the table is reloaded. Moving focus between project rows
' loads that project's expenses into a second grid, while editor, row and delete events keep
' required fields filled and block deletion of projects tied to costs.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.EntityClasses
Imports DevExpress.XtraEditors

Public Class optProjects

    ''' <summary>
    ''' RowUpdated and RowDeleting set this, so edits and deletions both raise a save prompt
    ''' on closing.
    ''' </summary>
    Private mblnModified As Boolean = False
    ''' <summary>
    ''' Table currently bound to grdProjects; its row states (Deleted, Modified) are the only record
    ''' of unsaved edits, so replacing it through PopulateProjectsGrid discards any change not yet
    ''' passed to BatchEdit.
    ''' </summary>
    Private mdtProjectsView As DataTable

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnAcceptChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcceptChanges.Click

        ' Deleted rows stay in Rows until the table accepts changes, so a count of zero means the
        ' table holds no rows at all, for example after a failed load left it empty, and there is
        ' nothing to send.
        If (mdtProjectsView.Rows.Count = 0) Then
            Exit Sub
        End If

        grdViewProjects.ClearColumnsFilter()

        Dim arlUpdate As ArrayList = New ArrayList()
        Dim arlDelete As ArrayList = New ArrayList()
        Dim arlInsert As ArrayList = New ArrayList()
        Dim SelectedId As Integer
        Try
            ' Only Deleted and Modified rows are collected; Unchanged and Added rows fall through
            ' the Select, and arlInsert goes to BatchEdit empty because new projects are saved
            ' through optProjectsAdd instead.
            For I As Integer = 0 To mdtProjectsView.Rows.Count - 1
                Select Case mdtProjectsView.Rows(I).RowState
                    Case DataRowState.Deleted

                        Dim tmp As ProjectEntity
                        ' A deleted row's current values can no longer be read, so the key comes
                        ' from the Original version; only the Id is needed to build the entity for
                        ' deletion.
                        SelectedId = CInt(mdtProjectsView.Rows(I).Item("Id", DataRowVersion.Original))
                        tmp = New ProjectEntity(SelectedId)
                        arlDelete.Add(tmp)

                    Case DataRowState.Modified

                        Dim TempProject As ProjectEntity
                        SelectedId = CInt(mdtProjectsView.Rows(I).Item("Id"))
                        ' Builds a fresh entity from the Id and copies the edited cells onto it;
                        ' the three required columns are copied unconditionally since ValidateRow
                        ' keeps a row with any of them null from being posted.
                        TempProject = New ProjectEntity(SelectedId)
                        With TempProject
                            .ProjectName = mdtProjectsView.Rows(I).Item("ProjectName")
                            .ConfirmedDate = mdtProjectsView.Rows(I).Item("ConfirmedDate")
                            .Budget = Convert.ToDouble(mdtProjectsView.Rows(I).Item("Budget"))
                            ' Optional columns are copied only when they hold a value, so a null
                            ' cell leaves that property as the ProjectEntity constructor set it.
                            If Not (IsDBNull(mdtProjectsView.Rows(I).Item("StartDate"))) Then
                                .StartDate = mdtProjectsView.Rows(I).Item("StartDate")
                            End If
                            If Not (IsDBNull(mdtProjectsView.Rows(I).Item("EndDate"))) Then
                                .EndDate = mdtProjectsView.Rows(I).Item("EndDate")
                            End If
                            If Not (IsDBNull(mdtProjectsView.Rows(I).Item("Description"))) Then
                                .Description = mdtProjectsView.Rows(I).Item("Description")
                            End If
                        End With
                        arlUpdate.Add(TempProject)

                End Select
            Next
            ' All deletions and updates go in one call. On success the flyout confirmation
            ' appears, the flag is cleared and the table is reloaded, so every row is Unchanged
            ' again and a later save does not send the same edits twice.
            Projects.BatchEdit(arlInsert, arlDelete, arlUpdate, CurrentUser, DBSettings.ConnectionString)
            FlyoutPanel1.ShowPopup()
            mblnModified = False
            PopulateProjectsGrid()
        Catch ex As Exception
            ' On failure the flag and the table are left as they were, so the edits stay pending
            ' and can be saved again or prompted for on closing.
            Dim dlgResult As DialogResult = XtraMessageBox.Show(String.Format(StringsEng.MSG_ERROR_BODY, StringsEng.MSG_ERROR_HEADER_WORDING, ex.Message) _
                                        , StringsEng.MSG_ERROR_HEADER_WORDING _
                                        , MessageBoxButtons.OK, _
                                        MessageBoxIcon.Error, _
                                        MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub grdViewProjects_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles grdViewProjects.RowUpdated
        mblnModified = True
    End Sub

    Private Sub PopulateProjectsGrid()
        Try
            ' If LoadProjects throws, mdtProjectsView is left as this empty table while the grid
            ' keeps its previous source, and btnAcceptChanges then exits at its row count check.
            mdtProjectsView = New DataTable()
            mdtProjectsView = Projects.LoadProjects(DBSettings.ConnectionString)
            grdProjects.DataSource = Me.mdtProjectsView
            grdViewProjects.BestFitColumns()
        Catch ex As Exception
            Dim dlgResult As DialogResult = XtraMessageBox.Show(String.Format(StringsEng.MSG_ERROR_BODY, StringsEng.MSG_ERROR_HEADER_WORDING, ex.Message) _
                                        , StringsEng.MSG_ERROR_HEADER_WORDING _
                                        , MessageBoxButtons.OK, _
                                        MessageBoxIcon.Error, _
                                        MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub btnPrintList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintList.Click

        A.l.ShowPrintPreview(grdProjects, StringsEng.PROJECT_LIST_PRINTING_HEADER, 100, True)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim objAddProject As optProjectsAdd = New optProjectsAdd()
        ' The grid is reloaded only when the dialog returns OK; cancelling it leaves the table and
        ' its pending edits untouched.
        If (objAddProject.ShowDialog() = DialogResult.OK) Then
            PopulateProjectsGrid()
        End If
    End Sub
    Private Sub btnDocuments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDocuments.Click
        ' The documents button only shows the demo-version message.
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
    Private Sub optProjects_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The auto filter row is shown only when the returned setting equals
        ' FORM_SHOW_FIND_PANEL_VALUE, and any other value hides it; the grid is loaded after this
        ' option is set.
        If (A.l.SettingValue(StringsEng.PROJECT_SHOW_FIND_PANEL_KEY, StringsEng.FORM_SHOW_FIND_PANEL_VALUE) = StringsEng.FORM_SHOW_FIND_PANEL_VALUE) Then
            Me.grdViewProjects.OptionsView.ShowAutoFilterRow = True
        Else
            Me.grdViewProjects.OptionsView.ShowAutoFilterRow = False
        End If
        PopulateProjectsGrid()
    End Sub
    Private Sub optProjects_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim dlgResult As System.Windows.Forms.DialogResult

        ' The window state is written before any save prompt, so it is stored even when closing is
        ' later cancelled. The value named optProjects under MAIN_SETTINGS_KEY holds either the
        ' maximized marker or the width and height formatted by FORMAT_WIDTH_HEIGHT_CYCLE, for
        ' example 800 and 600 for an 800 by 600 window.
        If (Me.WindowState = FormWindowState.Maximized) Then
            Dim key As Microsoft.Win32.RegistryKey
            key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(StringsEng.MAIN_SETTINGS_KEY)
            key.SetValue("optProjects", StringsEng.FORM_MAXIMIZED_STATUS_VALUE)
            key.Close()
        Else
            Dim key As Microsoft.Win32.RegistryKey
            key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(StringsEng.MAIN_SETTINGS_KEY)
            key.SetValue("optProjects", String.Format(StringsEng.FORMAT_WIDTH_HEIGHT_CYCLE, Me.Width, Me.Height))
            key.Close()
        End If

        ' The prompt appears only after an edit or a permitted deletion. The default button is the
        ' third one, Cancel, so pressing Enter keeps the form open.
        If (mblnModified = True) Then

            dlgResult = XtraMessageBox.Show(StringsEng.MSG_SAVE_CHANGES_QUERY, "پذیرفتن", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
            Select Case dlgResult
                Case Windows.Forms.DialogResult.Yes
                    'Save Changes
                    grdViewProjects.ClearColumnsFilter()

                    ' Same collection of deleted and modified rows as in btnAcceptChanges, but
                    ' after a successful save the table is not reloaded because the form is about
                    ' to close.
                    Dim arlUpdate As ArrayList = New ArrayList()
                    Dim arlDelete As ArrayList = New ArrayList()
                    Dim arlInsert As ArrayList = New ArrayList()
                    Dim SelectedId As Integer
                    Try
                        For I As Integer = 0 To mdtProjectsView.Rows.Count - 1
                            Select Case mdtProjectsView.Rows(I).RowState
                                Case DataRowState.Deleted

                                    Dim tmp As ProjectEntity
                                    SelectedId = CInt(mdtProjectsView.Rows(I).Item("Id", DataRowVersion.Original))
                                    tmp = New ProjectEntity(SelectedId)
                                    arlDelete.Add(tmp)

                                Case DataRowState.Modified

                                    Dim TempProject As ProjectEntity
                                    SelectedId = CInt(mdtProjectsView.Rows(I).Item("Id"))
                                    TempProject = New ProjectEntity(SelectedId)
                                    With TempProject
                                        .ProjectName = mdtProjectsView.Rows(I).Item("ProjectName")
                                        .ConfirmedDate = mdtProjectsView.Rows(I).Item("ConfirmedDate")
                                        .Budget = mdtProjectsView.Rows(I).Item("Budget")
                                        If Not (IsDBNull(mdtProjectsView.Rows(I).Item("StartDate"))) Then
                                            .StartDate = mdtProjectsView.Rows(I).Item("StartDate")
                                        End If
                                        If Not (IsDBNull(mdtProjectsView.Rows(I).Item("EndDate"))) Then
                                            .EndDate = mdtProjectsView.Rows(I).Item("EndDate")
                                        End If
                                        If Not (IsDBNull(mdtProjectsView.Rows(I).Item("Description"))) Then
                                            .Description = mdtProjectsView.Rows(I).Item("Description")
                                        End If
                                    End With
                                    arlUpdate.Add(TempProject)

                            End Select
                        Next

                        ' If this throws, the error is shown and closing is cancelled, so the
                        ' unsaved edits stay in the grid.
                        Projects.BatchEdit(arlInsert, arlDelete, arlUpdate, CurrentUser, DBSettings.ConnectionString)
                        dlgResult = XtraMessageBox.Show(StringsEng.MSG_SAVED_SUCCESSFULLY _
                                                 , StringsEng.MSG_SUCCESS _
                                                 , MessageBoxButtons.OK, _
                                                 MessageBoxIcon.Information, _
                                                 MessageBoxDefaultButton.Button1)
                        ' After the success message the flag is cleared and e.Cancel stays False,
                        ' so the form goes on closing.
                        mblnModified = False
                    Catch ex As Exception
                        e.Cancel = True
                        dlgResult = XtraMessageBox.Show(String.Format(StringsEng.MSG_ERROR_BODY, StringsEng.MSG_ERROR_HEADER_WORDING, ex.Message) _
                                                    , StringsEng.MSG_ERROR_HEADER_WORDING _
                                                    , MessageBoxButtons.OK, _
                                                    MessageBoxIcon.Error, _
                                                    MessageBoxDefaultButton.Button1)
                    End Try

                ' Choosing No lets the form close, and the pending row changes are dropped with
                ' the table.
                Case Windows.Forms.DialogResult.No
                    'No Need to save Changes
                    Exit Select
                Case Windows.Forms.DialogResult.Cancel
                    'Cancel form closing
                    e.Cancel = True
            End Select
        End If
    End Sub

    Private Sub btnPrintProjectExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintProjectExpenses.Click
        ' Prints the expense grid only when a project row is focused. The header is filled with
        ' that row's project name and confirmed date, and grdExpenses holds the expenses loaded
        ' for that row by FocusedRowObjectChanged.
        If Not (IsNothing(grdViewProjects.GetFocusedRow)) Then
            A.l.ShowPrintPreview(grdExpenses, String.Format(StringsEng.PROJECT_EXPENSES_PRINTING_HEADER, _
                                                    grdViewProjects.GetFocusedRowCellValue(Me.colProjectName), _
                                                    grdViewProjects.GetFocusedRowCellValue(Me.colProjectConfirmedDate)), 100, True)
        End If

    End Sub

    Private Sub grdViewProjects_FocusedRowObjectChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles grdViewProjects.FocusedRowObjectChanged
        Try
            ' When no row is focused, the expense grid keeps its previous data source rather than
            ' being cleared.
            If Not (IsNothing(grdViewProjects.GetFocusedRow)) Then
                ' The project key is taken from the ID column's display text and converted with
                ' CInt; for example, display text 12 loads the expenses of project 12.
                grdExpenses.DataSource = Projects.LoadExpenseOf(CInt(grdViewProjects.GetFocusedRowCellDisplayText(Me.colID)), DBSettings.ConnectionString)
                grdviewExpense.BestFitColumns()
            End If
        Catch ex As Exception
            Dim dlgResult As DialogResult = XtraMessageBox.Show(String.Format(StringsEng.MSG_ERROR_BODY, StringsEng.MSG_ERROR_HEADER_WORDING, ex.Message) _
                                        , StringsEng.MSG_ERROR_HEADER_WORDING _
                                        , MessageBoxButtons.OK, _
                                        MessageBoxIcon.Error, _
                                        MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub grdViewProjects_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles grdViewProjects.ValidatingEditor
        ' A non-empty, non-null value passes at once. Only an empty or null value reaches the
        ' Select, where it is rejected just for the name, confirmed date and budget columns;
        ' clearing any other column, such as a description, is accepted.
        If Not (IsDBNull(e.Value)) Then
            If (e.Value.ToString.Length > 0) Then
                Exit Sub
            End If
        End If

        ' Columns are matched by their Name property, so renaming a column control changes which
        ' rule applies to it.
        Select Case grdViewProjects.FocusedColumn.Name
            Case Me.colProjectName.Name
                e.Valid = False
                e.ErrorText = StringsEng.PROJECT_VALIDATION_NAME
            Case Me.colProjectConfirmedDate.Name
                e.Valid = False
                e.ErrorText = StringsEng.PROJECT_VALIDATION_CONFIRMED_DATE
            Case Me.colProjectBudget.Name
                e.Valid = False
                e.ErrorText = StringsEng.PROJECT_VALIDATION_BUDGET
            Case Else
                Exit Sub
        End Select
    End Sub
    Private Sub grdViewProjects_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles grdViewProjects.ValidateRow
        ' Each required column is checked separately, so a row missing both name and budget gets
        ' an error on both columns. Setting e.Valid to False keeps the row from being posted, so
        ' RowUpdated is not raised for it.
        If (IsDBNull(Me.grdViewProjects.GetRowCellValue(e.RowHandle, colProjectName))) Then
            e.Valid = False
            Me.grdViewProjects.SetColumnError(colProjectName, StringsEng.PROJECT_VALIDATION_NAME)
        End If
        If (IsDBNull(Me.grdViewProjects.GetRowCellValue(e.RowHandle, colProjectConfirmedDate))) Then
            e.Valid = False
            Me.grdViewProjects.SetColumnError(colProjectConfirmedDate, StringsEng.PROJECT_VALIDATION_CONFIRMED_DATE)
        End If
        If (IsDBNull(Me.grdViewProjects.GetRowCellValue(e.RowHandle, colProjectBudget))) Then
            e.Valid = False
            Me.grdViewProjects.SetColumnError(colProjectBudget, StringsEng.PROJECT_VALIDATION_BUDGET)
        End If
    End Sub
    Private Sub grdViewProjects_RowDeleting(ByVal sender As Object, ByVal e As DevExpress.Data.RowDeletingEventArgs) Handles grdViewProjects.RowDeleting
        ' The cost link is checked against the database at deletion time; when one exists the
        ' deletion is cancelled and the row stays. Otherwise the row is only marked Deleted in the
        ' table, and the database delete waits for BatchEdit.
        If (CostsAndPayments.IsProjectRelatedWithCost(CInt(e.Row("Id")), DBSettings.ConnectionString)) Then
            XtraMessageBox.Show(StringsEng.PROJECT_DELETION_RESTRICTION, "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            e.Cancel = True
        Else
            mblnModified = True
        End If
    End Sub
End Class
