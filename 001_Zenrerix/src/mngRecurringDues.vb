' Lets the user view, add, edit and delete recurring dues in a DevExpress grid bound to a
' DataTable, and writes the pending row changes back through Access.RecurringDues. On load it
' fills the dues-kind and person lookups, caches all person units for display text, and then
' fetches the dues table. Edits set hasChanged. SaveChanges walks the table's row states and is
' called from the save button, which refetches afterwards, or from the closing prompt. The
' person-unit combo is rebuilt from the chosen person's units whenever the focused row or its
' person changes.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.CollectionClasses
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.FactoryClasses
Imports Zenrerix.DALAccess.HelperClasses
Imports Zenrerix.DALAccess.RelationClasses
Imports Zenrerix.Reports
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Microsoft.Win32

Public Class mngRecurringDues
    ''' <summary>
    ''' Set by RowUpdated and cleared only at the end of a full SaveChanges pass; FormClosing uses
    ''' it to decide whether to ask about saving.
    ''' </summary>
    Dim hasChanged As Boolean = False
    ''' <summary>
    ''' Bound to the grid and replaced by each FetchData; the RowState of its rows is what
    ''' SaveChanges acts on.
    ''' </summary>
    Dim duesTypes As DataTable = New DataTable()
    ''' <summary>
    ''' The full person-unit list, loaded once in Load and used only to turn PersonUnitId values
    ''' into display text; its DefaultView.RowFilter is overwritten on every lookup.
    ''' </summary>
    Dim personUnits As DataTable = New DataTable()
    ''' <summary>
    ''' Scratch copy holding the rows matched by the latest display-text lookup.
    ''' </summary>
    Dim selectedPersonUnits As DataTable
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub


    Private Sub GridView1_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles GridView1.RowUpdated
        hasChanged = True
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        A.l.ShowPrintPreview(GridControl1, "", 100, True)
    End Sub

    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        Try
            ' The flyout and the refetch run only if the save succeeds, so a failed save leaves
            ' the user's unsaved rows in the grid.
            SaveChanges()

            FlyoutPanel1.ShowPopup()


            ' Refetching replaces the table, so newly inserted rows show the IDs the database gave
            ' them.
            FetchData()
        Catch ex As Exception
            Dim msg As String
            ' SaveChanges rethrows with only the message, so only that text reaches this box.
            msg = String.Format(Constants.DatabaseErrorMessage, Constants.DatabaseSaveErrorMessage, ex.Message)
            XtraMessageBox.Show(msg, Constants.DatabaseErrorMessageTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub SaveChanges()
        Try
            Dim rowstate As DataRowState
            ' Rows are visited by index and dispatched on RowState; Unchanged rows are skipped.
            ' Deleted rows are not accepted here, because AcceptChanges on a deleted row removes
            ' it from Rows and would shift the indices this loop uses.
            For i = 0 To duesTypes.Rows.Count - 1
                rowstate = duesTypes.Rows(i).RowState
                Select Case rowstate
                    Case DataRowState.Added
                        Dim duesType As New RecurringDueEntity
                        duesType.Amount = DirectCast(duesTypes.Rows(i).Item(Constants.Amount), Double?)
                        ' Comments and AdditionalTitle are optional; the other fields are cast
                        ' directly and are expected to be filled, as ValidateRow requires.
                        If Not IsDBNull(duesTypes.Rows(i).Item(Constants.Comments)) Then
                            duesType.Comments = CStr(duesTypes.Rows(i).Item(Constants.Comments))
                        End If

                        duesType.FromDate = CStr(duesTypes.Rows(i).Item(Constants.FromDate))
                        ' DirectCast unboxes only when the cell holds the exact type: a boxed
                        ' Integer 5 becomes an Int32? of 5, but a boxed Long or DBNull throws.
                        duesType.DuesKindId = DirectCast(duesTypes.Rows(i).Item(Constants.DuesKindId), Int32?)
                        If Not IsDBNull(duesTypes.Rows(i).Item(Constants.AdditionalTitle)) Then
                            duesType.AdditionalTitle = CStr(duesTypes.Rows(i).Item(Constants.AdditionalTitle))
                        End If

                        duesType.PersonId = DirectCast(duesTypes.Rows(i).Item(Constants.PersonId), Int32?)
                        duesType.ToDate = CStr(duesTypes.Rows(i).Item(Constants.ToDate))
                        duesType.PersonUnitId = DirectCast(duesTypes.Rows(i).Item(Constants.PersonUnitId), Int32?)
                        Access.RecurringDues.Insert(duesType, LogChanges, CurrentDatabase.ConnectionString)
                        ' Marking the row Unchanged stops a later save from inserting it again
                        ' before the table is refetched.
                        duesTypes.Rows(i).AcceptChanges()
                    Case DataRowState.Deleted
                        ' A deleted row's current values cannot be read, so the ID comes from the
                        ' Original version.
                        Access.RecurringDues.Delete(CInt(duesTypes.Rows(i).Item(Constants.ID, DataRowVersion.Original)), LogChanges, CurrentDatabase.ConnectionString)
                    Case DataRowState.Modified
                        Dim duesType As New RecurringDueEntity
                        duesType.Amount = DirectCast(duesTypes.Rows(i).Item(Constants.Amount), Double?)
                        If Not IsDBNull(duesTypes.Rows(i).Item(Constants.Comments)) Then
                            duesType.Comments = CStr(duesTypes.Rows(i).Item(Constants.Comments))
                        End If

                        duesType.FromDate = CStr(duesTypes.Rows(i).Item(Constants.FromDate))
                        duesType.DuesKindId = DirectCast(duesTypes.Rows(i).Item(Constants.DuesKindId), Int32?)
                        If Not IsDBNull(duesTypes.Rows(i).Item(Constants.AdditionalTitle)) Then
                            duesType.AdditionalTitle = CStr(duesTypes.Rows(i).Item(Constants.AdditionalTitle))
                        End If

                        duesType.PersonId = DirectCast(duesTypes.Rows(i).Item(Constants.PersonId), Int32?)
                        duesType.PersonUnitId = DirectCast(duesTypes.Rows(i).Item(Constants.PersonUnitId), Int32?)
                        duesType.ToDate = CStr(duesTypes.Rows(i).Item(Constants.ToDate))

                        ' The ID picks the existing record that Update overwrites with the fields
                        ' above.
                        duesType.Id = CInt(duesTypes.Rows(i).Item(Constants.ID))
                        Access.RecurringDues.Update(duesType, LogChanges, CurrentDatabase.ConnectionString)
                        duesTypes.Rows(i).AcceptChanges()
                End Select

            Next
            ' If any call throws, this line is never reached and the flag stays set, even though
            ' rows saved before the failure have already been accepted.
            hasChanged = False
        Catch ex As Exception
            ' Only the message is kept, and both callers format it into their error box.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub FetchData()
        ' A fresh table replaces the old one, so any row states that were not saved are discarded.
        duesTypes = RecurringDues.List("", CurrentDatabase.ConnectionString)
        GridControl1.DataSource = duesTypes
        GridView1.BestFitColumns()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' All six required columns are checked, so every empty column gets its own error in a single
    ''' pass. For example, a row with Amount and ToDate empty gets e.Valid = False and errors on
    ''' just those two columns. A PersonUnitId of 0, the value CellValueChanged writes, is not empty
    ''' and passes.
    ''' </summary>
    Private Sub gvDuesKind_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles GridView1.ValidateRow
        Dim view As GridView = TryCast(sender, GridView)
        ' The new-item row and edited data rows are checked.
        If view.IsNewItemRow(e.RowHandle) OrElse view.IsDataRow(e.RowHandle) Then
            Dim col As GridColumn = view.Columns(Constants.PersonId)
            Dim value = view.GetRowCellValue(e.RowHandle, col)
            ' DBNull.ToString() returns an empty string, so a DBNull cell also counts as missing.
            If value Is Nothing OrElse value.ToString() = String.Empty Then
                e.Valid = False
                view.SetColumnError(col, Constants.ValueMissingError)
            End If
            col = view.Columns(Constants.PersonUnitId)
            value = view.GetRowCellValue(e.RowHandle, col)
            If value Is Nothing OrElse value.ToString() = String.Empty Then
                e.Valid = False
                view.SetColumnError(col, Constants.ValueMissingError)
            End If
            col = view.Columns(Constants.Amount)
            value = view.GetRowCellValue(e.RowHandle, col)
            If value Is Nothing OrElse value.ToString() = String.Empty Then
                e.Valid = False
                view.SetColumnError(col, Constants.ValueMissingError)
            End If
            col = view.Columns(Constants.DuesKindId)
            value = view.GetRowCellValue(e.RowHandle, col)
            If value Is Nothing OrElse value.ToString() = String.Empty Then
                e.Valid = False
                view.SetColumnError(col, Constants.ValueMissingError)
            End If
            col = view.Columns(Constants.FromDate)
            value = view.GetRowCellValue(e.RowHandle, col)
            If value Is Nothing OrElse value.ToString() = String.Empty Then
                e.Valid = False
                view.SetColumnError(col, Constants.ValueMissingError)
            End If
            col = view.Columns(Constants.ToDate)
            value = view.GetRowCellValue(e.RowHandle, col)
            If value Is Nothing OrElse value.ToString() = String.Empty Then
                e.Valid = False
                view.SetColumnError(col, Constants.ValueMissingError)
            End If
        End If
    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1View_QueryPopUpNeeded(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles RepositoryItemSearchLookUpEditInc.QueryPopUp
        ' Column widths are fitted each time the dues-kind lookup opens.
        RepositoryItemSearchLookUpEdit1View.BestFitColumns()
    End Sub

    ''' <summary>
    ''' The unit combo items are shared by every row, so they must hold the units of the person just
    ''' chosen. The list is the placeholder with value 0 first, then one item per unit, labelled
    ''' unit name, OwnerDescTemp and owner, whose value is the unit ID.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Column.FieldName = Constants.PersonId Then
            If Not IsNothing(e.Value) Then
                RepositoryItemImageComboBoxPersonUnits.Items.Clear()
                Dim newItem As Integer
                newItem = RepositoryItemImageComboBoxPersonUnits.Items.Add(Constants.SelectPersonUnitMsg, 0, -1)

                Dim unitsDT As DataTable = Access.PersonUnit.GetUnitsOfPerson(e.Value, CurrentDatabase.ConnectionString, 0, True)
                For Each row As DataRow In unitsDT.Rows
                    Dim newItemDesc = row(DBFieldNames.UnitName) & Constants.OwnerDescTemp & row(DBFieldNames.Owner)

                    newItem = RepositoryItemImageComboBoxPersonUnits.Items.Add(newItemDesc, row(Constants.ID), -1)
                Next
            Else
                RepositoryItemImageComboBoxPersonUnits.Items.Clear()
                Dim newItem As Integer
                newItem = RepositoryItemImageComboBoxPersonUnits.Items.Add(Constants.SelectPersonUnitMsg, 0, -1)
            End If
            ' Resetting the unit to 0 keeps a unit that belongs to the previously chosen person
            ' from staying on the row; this writes to the focused row.
            GridView1.SetFocusedRowCellValue(colPersonUnitID, 0)
        End If

    End Sub

    ''' <summary>
    ''' The text comes from the cached personUnits rather than from the combo items, because those
    ''' hold only the focused row's units and other rows would otherwise show raw IDs. DBNull and 0
    ''' both show the placeholder. If no unit matches, the default text is kept.
    ''' </summary>
    Private Sub GridView1_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles GridView1.CustomColumnDisplayText
        If e.Column.FieldName = Constants.PersonUnitId Then
            If IsDBNull(e.Value) Then
                e.DisplayText = Constants.SelectPersonUnitMsg
            Else
                If e.Value = 0 Then
                    e.DisplayText = Constants.SelectPersonUnitMsg
                Else
                    ' The filter is FieldNamesWithParam.Id followed by the value, and ToTable
                    ' copies the matching rows for every cell that is drawn.
                    personUnits.DefaultView.RowFilter = FieldNamesWithParam.Id & e.Value
                    selectedPersonUnits = personUnits.DefaultView.ToTable()
                    If (selectedPersonUnits.Rows.Count > 0) Then
                        e.DisplayText = selectedPersonUnits.Rows(0).Item(DBFieldNames.UnitName) & Constants.OwnerDescTemp & selectedPersonUnits.Rows(0).Item(DBFieldNames.Owner)
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub GridView1_FocusedRowObjectChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles GridView1.FocusedRowObjectChanged
        ' Negative handles, such as the new-item row, are skipped and keep the previous items;
        ' CellValueChanged rebuilds them once a person is picked there.
        If e.FocusedRowHandle > -1 Then
            If Not IsDBNull(GridView1.GetFocusedRowCellValue(FieldNames.PersonId)) Then
                RepositoryItemImageComboBoxPersonUnits.Items.Clear()
                RepositoryItemImageComboBoxPersonUnits.Items.Add(Constants.SelectPersonUnitMsg, 0, -1)
                ' This builds the same list as CellValueChanged but leaves the unit cell
                ' unchanged, so the row's saved unit still matches an item.
                Dim unitsDT As DataTable = Access.PersonUnit.GetUnitsOfPerson(GridView1.GetFocusedRowCellValue(FieldNames.PersonId), CurrentDatabase.ConnectionString, 0, True)
                For Each row As DataRow In unitsDT.Rows
                    Dim newItemDesc = row(DBFieldNames.UnitName) & Constants.OwnerDescTemp & row(DBFieldNames.Owner)
                    RepositoryItemImageComboBoxPersonUnits.Items.Add(newItemDesc, row(Constants.ID), -1)

                Next


            Else
                RepositoryItemImageComboBoxPersonUnits.Items.Clear()
                RepositoryItemImageComboBoxPersonUnits.Items.Add(Constants.SelectPersonUnitMsg, 0, -1)

            End If
        End If
    End Sub

    Private Sub mngRecurringDues_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If hasChanged Then
            Dim dr As System.Windows.Forms.DialogResult
            ' The default button is Cancel, so pressing Enter keeps the form open.
            dr = XtraMessageBox.Show(Constants.SaveChangesMessage, Constants.SaveChanges, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
            Select Case dr
                Case DialogResult.Yes
                    Try
                        SaveChanges()
                    Catch ex As Exception
                        Dim msg As String
                        msg = String.Format(Constants.DatabaseErrorMessage, Constants.DatabaseSaveErrorMessage, ex.Message)
                        XtraMessageBox.Show(msg, Constants.DatabaseErrorMessageTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        ' A failed save cancels the close, so the unsaved edits stay on screen.
                        e.Cancel = True
                    End Try
                ' No closes the form without saving.
                Case DialogResult.No

                Case DialogResult.Cancel
                    e.Cancel = True

                Case Else
            End Select
        End If


        ' This runs even when the close was cancelled above. CreateSubKey opens the key or creates
        ' it, and Using releases it. A maximized window stores MaximizedState; otherwise the width
        ' and height are formatted through RecurringDuesWinSize.
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(BaseRegistry)
            If Me.WindowState = FormWindowState.Maximized Then
                key.SetValue(Constants.RecurringDuesWinState, Constants.MaximizedState)
            Else
                key.SetValue(Constants.RecurringDuesWinState, String.Format(Constants.RecurringDuesWinSize, Me.Width, Me.Height))
            End If
        End Using

    End Sub

    Private Sub mngRecurringDues_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Whether the grid shows an auto-filter row follows a saved setting.
        If A.l.SettingValue(Constants.WinShowAutoFilterRows, Constants.WinShowAutoFilterRowsDefVal) = Constants.ShowAutoFilterRows Then
            GridView1.OptionsView.ShowAutoFilterRow = True
        Else
            GridView1.OptionsView.ShowAutoFilterRow = False
        End If

        ' The lookups and personUnits are filled before FetchData binds the grid, so editors and
        ' unit display text can resolve values from the first paint.
        Dim duesKindsTable As DataTable = Access.DuesKinds.GetDuesKindsAsDataTable(BaseDuesType.AnyType, True, False, CurrentDatabase.ConnectionString)
        RepositoryItemSearchLookUpEditInc.DataSource = duesKindsTable
        personUnits = Access.PersonUnit.GetPersonUnits(OwnerStatus.AnyOwner, ActiveStatus.All, CurrentDatabase.ConnectionString)
        ' The persons list is fetched only while still Nothing, so a list already loaded is
        ' reused.
        If IsNothing(formPersonsWithUnits) Then
            formPersonsWithUnits = PersonUnit.GetPersonsWithUnits(False, BaseDfs, CurrentDatabase.ConnectionString)
        End If

        RepositoryItemSearchLookUpEditPersons.DataSource = formPersonsWithUnits

        FetchData()
    End Sub
End Class
