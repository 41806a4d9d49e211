' A window that shows guarantee cheques in an editable grid, checks that required cells are
' filled, and writes the user's changes back to the data store when they save. On load it sets the
' auto filter row from a setting and fills a person lookup from a shared table that is loaded only
' once. It then calls Refresh, which fetches the cheque table and binds it to the grid. Saving
' walks each row's RowState and calls Insert, Delete or Update, then reloads the table. Closing
' the window records its size or maximized state in the registry.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports Zenrerix.Core
Imports Microsoft.Win32

Public Class optGuaranteeCheques
    ''' <summary>
    ''' Set to True by RowUpdated whenever a grid row is committed, and back to False only after a
    ''' save loop finishes without throwing.
    ''' </summary>
    Private isDirty As Boolean = False
    ''' <summary>
    ''' Replaced by a freshly loaded table on every Refresh. The grid binds to it, and the save loop
    ''' reads its row states, so edits must reach this table before saving.
    ''' </summary>
    Dim GuaranteeCheques As New DataTable
    ''' <summary>
    ''' Shared across all instances and loaded only while it is still Nothing. Later windows in the
    ''' same process reuse the first list, so persons added after that are not offered in the
    ''' lookup.
    ''' </summary>
    Private Shared Persons As DataTable

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnSaveChanges_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveChanges.ItemClick
        Try
            ' Moving focus to the nearest focusable column makes the grid leave the active cell,
            ' so a value still being typed is posted before the rows are read.
            Me.GridViewGuaranteeCheques.FocusedColumn = Me.GridViewGuaranteeCheques.GetNearestCanFocusedColumn(Me.GridViewGuaranteeCheques.FocusedColumn)
            grdGuaranteeCheques.RefreshDataSource()
            ' Rows are visited by index. Deleted rows stay in the collection with state Deleted
            ' until changes are accepted, so they are reached here too.
            For ix As Integer = 0 To GuaranteeCheques.Rows.Count - 1
                Select Case GuaranteeCheques.Rows(ix).RowState
                    Case DataRowState.Added
                        Dim guaranteeChequeEntity As New DALAccess.EntityClasses.GuaranteeChequeEntity
                        ' Amount, Bank, Branch, Number, Owner, PersonID and ReceivedDate are
                        ' assigned without a DBNull check and rely on the row validation having
                        ' refused empty cells. Only ChequeDate, Description and ReturnDate are
                        ' optional.
                        guaranteeChequeEntity.Amount = GuaranteeCheques.Rows(ix)("Amount")
                        guaranteeChequeEntity.Bank = GuaranteeCheques.Rows(ix)("Bank")
                        guaranteeChequeEntity.Branch = GuaranteeCheques.Rows(ix)("Branch")
                        If Not IsDBNull(GuaranteeCheques.Rows(ix)("ChequeDate")) Then guaranteeChequeEntity.ChequeDate = GuaranteeCheques.Rows(ix)("ChequeDate")
                        If Not IsDBNull(GuaranteeCheques.Rows(ix)("Description")) Then guaranteeChequeEntity.Description = GuaranteeCheques.Rows(ix)("Description")
                        guaranteeChequeEntity.Number = GuaranteeCheques.Rows(ix)("Number")
                        guaranteeChequeEntity.Owner = GuaranteeCheques.Rows(ix)("Owner")
                        guaranteeChequeEntity.PersonId = GuaranteeCheques.Rows(ix)("PersonID")
                        guaranteeChequeEntity.ReceivedDate = GuaranteeCheques.Rows(ix)("ReceivedDate")
                        If Not IsDBNull(GuaranteeCheques.Rows(ix)("ReturnDate")) Then guaranteeChequeEntity.ReturnDate = GuaranteeCheques.Rows(ix)("ReturnDate")

                        Access.GuaranteeCheques.Insert(guaranteeChequeEntity, SystemUser, CurrentSetting.DefaultConnection.ConnectionString)
                        ' Accepting the inserted row makes it Unchanged. If a later row throws, a
                        ' retry will not insert it a second time. Updates and deletes are not
                        ' accepted, so a retry sends them again.
                        GuaranteeCheques.Rows(ix).AcceptChanges()
                    Case DataRowState.Deleted
                        ' A deleted row's current values cannot be read, so the ID comes from the
                        ' Original version.
                        Access.GuaranteeCheques.Delete(GuaranteeCheques.Rows(ix)("ID", DataRowVersion.Original), SystemUser, CurrentSetting.DefaultConnection.ConnectionString)
                    Case DataRowState.Modified
                        Dim guaranteeChequeEntity As New DALAccess.EntityClasses.GuaranteeChequeEntity
                        guaranteeChequeEntity.Amount = GuaranteeCheques.Rows(ix)("Amount")
                        guaranteeChequeEntity.Bank = GuaranteeCheques.Rows(ix)("Bank")
                        guaranteeChequeEntity.Branch = GuaranteeCheques.Rows(ix)("Branch")
                        If Not IsDBNull(GuaranteeCheques.Rows(ix)("ChequeDate")) Then guaranteeChequeEntity.ChequeDate = GuaranteeCheques.Rows(ix)("ChequeDate")
                        If Not IsDBNull(GuaranteeCheques.Rows(ix)("Description")) Then guaranteeChequeEntity.Description = GuaranteeCheques.Rows(ix)("Description")
                        ' Only the update path copies the ID, so the data store can find the
                        ' existing record. New rows leave Id unset.
                        guaranteeChequeEntity.Id = GuaranteeCheques.Rows(ix)("ID")
                        guaranteeChequeEntity.Number = GuaranteeCheques.Rows(ix)("Number")
                        guaranteeChequeEntity.Owner = GuaranteeCheques.Rows(ix)("Owner")
                        guaranteeChequeEntity.PersonId = GuaranteeCheques.Rows(ix)("PersonID")
                        guaranteeChequeEntity.ReceivedDate = GuaranteeCheques.Rows(ix)("ReceivedDate")
                        If Not IsDBNull(GuaranteeCheques.Rows(ix)("ReturnDate")) Then guaranteeChequeEntity.ReturnDate = GuaranteeCheques.Rows(ix)("ReturnDate")


                        Access.GuaranteeCheques.Update(guaranteeChequeEntity, SystemUser, CurrentSetting.DefaultConnection.ConnectionString)
                End Select
            Next
            ' Reloading replaces the table, which drops all local row states and picks up values
            ' the data store assigned, such as the IDs of new rows.
            Refresh()
            FlyoutPanel1.ShowPopup()
            isDirty = False
        Catch ex As Exception
            ' After a failure isDirty stays as it was, and rows that were not yet processed keep
            ' their pending states in the grid.
            XtraMessageBox.Show(String.Format(My.Resources.RecordSavingError, "", ex.Message), My.Resources.ErrorInSavingRecord, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub


    Private Sub btnPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        A.l.ShowPrintPreview(grdGuaranteeCheques, "", 100, True)
    End Sub
    Private Sub GridViewGuaranteeCheques_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridViewGuaranteeCheques.ValidatingEditor
        ' A non-null value with non-empty text passes at once. For example, clearing the Bank cell
        ' to "" gives length 0 and falls through to the column check below.
        If Not IsDBNull(e.Value) Then
            If e.Value.ToString.Length > 0 Then Exit Sub
        End If
        ' Columns are matched by their Name string, so renaming a column in the designer silently
        ' removes its check. Columns not listed accept empty values.
        Select Case GridViewGuaranteeCheques.FocusedColumn.Name
            Case "colPersonID"
                e.Valid = False
                e.ErrorText = My.Resources.MustNotBeEmpty
            Case "colBank"
                e.Valid = False
                e.ErrorText = My.Resources.MustNotBeEmpty
            Case "colChequeNumber"
                e.Valid = False
                e.ErrorText = My.Resources.MustNotBeEmpty
            Case "colBranch"
                e.Valid = False
                e.ErrorText = My.Resources.MustNotBeEmpty
            Case "colOwner"
                e.Valid = False
                e.ErrorText = My.Resources.MustNotBeEmpty
            Case "colReceivedDate"
                e.Valid = False
                e.ErrorText = My.Resources.MustNotBeEmpty
            Case "colAmount"
                e.Valid = False
                e.ErrorText = My.Resources.MustNotBeEmpty
            Case Else
                Exit Sub
        End Select
    End Sub
    ''' <summary>
    ''' This catches required cells the user never opened, because ValidatingEditor only runs on
    ''' edited cells. Every check runs, so all missing columns are flagged together. Only DBNull is
    ''' tested here, not empty strings.
    ''' </summary>
    Private Sub GridViewGuaranteeCheques_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewGuaranteeCheques.ValidateRow
        If IsDBNull(GridViewGuaranteeCheques.GetRowCellValue(e.RowHandle, colPersonID)) Then
            e.Valid = False
            GridViewGuaranteeCheques.SetColumnError(colPersonID, My.Resources.MustNotBeEmpty)
        End If
        If IsDBNull(GridViewGuaranteeCheques.GetRowCellValue(e.RowHandle, colBank)) Then
            e.Valid = False
            GridViewGuaranteeCheques.SetColumnError(colBank, My.Resources.MustNotBeEmpty)
        End If
        If IsDBNull(GridViewGuaranteeCheques.GetRowCellValue(e.RowHandle, colChequeNumber)) Then
            e.Valid = False
            GridViewGuaranteeCheques.SetColumnError(colChequeNumber, My.Resources.MustNotBeEmpty)
        End If
        If IsDBNull(GridViewGuaranteeCheques.GetRowCellValue(e.RowHandle, colBranch)) Then
            e.Valid = False
            GridViewGuaranteeCheques.SetColumnError(colBranch, My.Resources.MustNotBeEmpty)
        End If
        If IsDBNull(GridViewGuaranteeCheques.GetRowCellValue(e.RowHandle, colOwner)) Then
            e.Valid = False
            GridViewGuaranteeCheques.SetColumnError(colOwner, My.Resources.MustNotBeEmpty)
        End If
        If IsDBNull(GridViewGuaranteeCheques.GetRowCellValue(e.RowHandle, colReceivedDate)) Then
            e.Valid = False
            GridViewGuaranteeCheques.SetColumnError(colReceivedDate, My.Resources.MustNotBeEmpty)
        End If
        If IsDBNull(GridViewGuaranteeCheques.GetRowCellValue(e.RowHandle, colAmount)) Then
            e.Valid = False
            GridViewGuaranteeCheques.SetColumnError(colAmount, My.Resources.MustNotBeEmpty)
        End If
    End Sub
    Private Sub GridViewGuaranteeCheques_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewGuaranteeCheques.RowUpdated
        isDirty = True
    End Sub
    Private Sub optGuaranteeCheques_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any value other than the Yes resource, including a missing setting, hides the filter
        ' row.
        If A.l.SettingValue("", My.Resources.ShowAutoFilterRow) = My.Resources.Yes Then
            GridViewGuaranteeCheques.OptionsView.ShowAutoFilterRow = True
        Else
            GridViewGuaranteeCheques.OptionsView.ShowAutoFilterRow = False
        End If
        If IsNothing(Persons) Then
            ' The list is filtered with PersonType.Legal and serves as the data source of the
            ' person lookup editor.
            Persons = Access.PersonUnit.GetPersonsWithUnits(False, "Title", CurrentSetting.DefaultConnection.ConnectionString, 0, 0, 0, False, PersonType.Legal, True, PersonType.Legal, True, False, 0, False)
        End If
        RepositoryItemSearchLookUpEdit1.DataSource = Persons

        Refresh()
    End Sub
    ''' <summary>
    ''' Inside this class, calls to Refresh reach this method, which hides the form's inherited
    ''' Refresh.
    ''' </summary>
    Private Sub Refresh()
        GuaranteeCheques = Access.GuaranteeCheques.List(CurrentSetting.DefaultConnection.ConnectionString)
        grdGuaranteeCheques.DataSource = GuaranteeCheques
        ' Rejecting changes clears any pending state on the fetched table, so the save loop sees
        ' only edits the user makes after binding.
        GuaranteeCheques.RejectChanges()
        GridViewGuaranteeCheques.BestFitColumns()
    End Sub
    Private Sub Bank_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' CreateSubKey opens the key or creates it if it is missing. The value is stored under the
        ' name optGuaranteeCheques. It holds the IsMaximized resource when the window is
        ' maximized, and otherwise the width and height formatted through SizeInRegistery.
        Using regKey As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Resources.MainRegistryKey)
            If Me.WindowState = FormWindowState.Maximized Then
                regKey.SetValue("optGuaranteeCheques", My.Resources.IsMaximized)
            Else
                regKey.SetValue("optGuaranteeCheques", String.Format(My.Resources.SizeInRegistery, Width, Height))
            End If
        End Using
    End Sub
End Class
